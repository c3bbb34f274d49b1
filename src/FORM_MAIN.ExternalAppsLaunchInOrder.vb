' Launches the user's external programs and the simulator in the order held by twenty slot fields,
' EXTERNAL_APPS_ORDER_SLOT01 through EXTERNAL_APPS_ORDER_SLOT20, one after another on the calling
' thread. EXTERNAL_APPS_LAUNCH_NEW runs only while the launch-enable box is checked. It reads a
' millisecond delay from a text box, then walks the slots in fixed order, skipping "Not
' Configured" ones and sleeping before each configured slot from the second on. Each slot string
' picks one launcher method; "SIMULATOR" instead picks one of four sim launch methods by
' SIM_LAUNCH_MODE, provided BUILD_SELECTED holds "True". The shared field
' EXTERNAL_APPS_ORDER_SIM_LAUNCHED is cleared at the start and set by any SIMULATOR slot, and if
' no slot set it, one sim launch is attempted after the last slot.
Imports System.IO.Compression
Imports System.Threading
Imports System.Management
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json.Linq
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    'Launch All External Apps in User Order, Not Setup
    Sub EXTERNAL_APPS_LAUNCH_NEW()

        'Only launch Apps if enabled
        If EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = True Then

            'Set Status
            HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING EXTERNAL APPS"
            ' Update repaints the form's invalidated areas immediately instead of waiting for the
            ' message loop, which this method keeps busy until it returns; without it the new
            ' status text may stay unpainted through the whole launch sequence.
            Me.Update()

            'Configure Default Time Delay if not set
            If EXTERNAL_APPS_LAUNCH_SETTINGS_DELAY_TIME_VALUE.Text = "" Then EXTERNAL_APPS_LAUNCH_SETTINGS_DELAY_TIME_VALUE.Text = "0"

            'Log Start of External App Launches
            EXTERNAL_APPS_ORDER_SIM_LAUNCHED = False
            ' The sim flag is cleared just above so that a True value left from an earlier run
            ' cannot suppress this run's fallback launch. The text is read after the empty-box
            ' default, so an empty box reaches the parse as "0". Text of only spaces is not
            ' replaced by that default and stays as typed, but it still ends as a delay of 0 in
            ' the parse below.
            Dim T_DELAY As String = EXTERNAL_APPS_LAUNCH_SETTINGS_DELAY_TIME_VALUE.Text
            ' Text that is not a whole number (letters, decimals, spaces) or lies outside the Int32
            ' range, and any value below -1, gives a delay of 0. The unit is milliseconds:
            ' "1500" gives 1.5 s between launches. Thread.Sleep accepts 0, treats -1 as an
            ' unbounded wait, and throws ArgumentOutOfRangeException for any other negative value.
            Dim X_DELAY As Integer
            ' X_DELAY is worked out once here and reused by every Thread.Sleep below, so all gaps
            ' between configured slots have the same length for the whole run.
            If Not Integer.TryParse(T_DELAY, X_DELAY) OrElse X_DELAY < -1 Then X_DELAY = 0
            ' The start entry is written before any slot is read, so it appears even when every
            ' slot is "Not Configured" and the only launch is the sim fallback at the end. Each
            ' entry is a newline followed by CUR_DATE, TIME and a category value joined directly
            ' to the message, with no separator added in this method.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching External Apps and Sim in User Order,")
            ' This line logs the box text rather than X_DELAY. The two agree when the text parsed
            ' as a whole number of -1 or more: "250" logs "Delay of 250 ms". Slot 1 never sleeps,
            ' so the longest total wait is 19 delays. At 2000 ms that is 38 s, during which the
            ' form neither repaints nor takes input.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Delay of " & EXTERNAL_APPS_LAUNCH_SETTINGS_DELAY_TIME_VALUE.Text & " ms between Apps.")

            'Process App Launch in User Order.

            'APP1 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT01 = "Not Configured" Then

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 1")

                ' The flag is set before the mode and build checks, so a SIMULATOR slot counts as
                ' the sim's launch even when nothing starts. Example: with BUILD_SELECTED holding
                ' "False", slot 1 logs one "Unable to Launch Sim" entry, the flag becomes True,
                ' and the fallback after slot 20 is skipped, so no second attempt follows. A
                ' SIM_LAUNCH_MODE value matching none of the four mode strings launches nothing
                ' and logs nothing for this slot.
                If EXTERNAL_APPS_ORDER_SLOT01 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' BUILD_SELECTED is compared as text with "True", not read as a
                            ' Boolean, so any other text, such as "False" or an empty string,
                            ' takes this branch and no sim launcher is called.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            ' Same build gate as the VR ON branch; the four mode branches differ
                            ' only in which launcher they call, so a new mode needs a new ElseIf
                            ' here, in each of the other nineteen slot blocks and in the fallback
                            ' block at the end, twenty-one places in all.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            ' The failure message is identical for every mode, so the log does not
                            ' show which mode was requested when the build check fails.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            ' No Else follows the four mode tests, which is how an unrecognised
                            ' SIM_LAUNCH_MODE passes through with the flag set, nothing launched
                            ' and no entry written.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "OCULUSVR" Then
                    ' Each remaining branch hands the slot to one launcher, called synchronously:
                    ' the next slot's sleep does not begin until this call returns, so time spent
                    ' inside a launcher adds to the gap. Example: with a 1000 ms delay and a
                    ' launcher that takes 300 ms, about 1.3 s pass between the slot 1 and slot 2
                    ' attempt entries.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "STEAMVR" Then
                    ' No Try block surrounds these calls, so an exception from any launcher leaves
                    ' this method at once: later slots are not processed, the status keeps reading
                    ' LAUNCHING EXTERNAL APPS, and the sim fallback at the end is not reached.
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "OPENXR" Then
                    ' The slot string and the launcher name differ here: OPENXR calls
                    ' EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH, so search by the string when tracing
                    ' where a stored slot value leads.
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "OPENCOMPOSITE" Then
                    ' The literals compared in this chain are the only values that launch
                    ' anything; a stored slot value spelled any other way matches no branch.
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "TRACKIR" Then
                    ' Nothing stops two slots holding the same value; each such slot calls this
                    ' launcher again, and whether a second call starts a second copy is decided
                    ' inside the launcher, not here.
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "TEAMSPEAK" Then
                    ' Every literal in the chain is distinct, so at most one branch fires per slot
                    ' and the order of the ElseIf tests does not change which launcher runs.
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "SIMPLERADIO" Then
                    ' SIMPLERADIO calls EXTERNAL_APPS_SRS_LAUNCH, another case where the stored
                    ' string and the method name share no spelling.
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "TACVIEW" Then
                    ' The launcher's success or failure is not checked; the only slot-level log
                    ' entry is the attempt entry written before this chain.
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "OLYMPUSCLIENT" Then
                    ' OLYMPUSCLIENT and OLYMPUSSERVER are separate values with separate launchers,
                    ' so they can sit in different slots and their slot numbers decide which one
                    ' is started first.
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "OLYMPUSSERVER" Then
                    ' Example of ordering: OLYMPUSSERVER in slot 2 and OLYMPUSCLIENT in slot 4
                    ' with a 2000 ms delay puts two sleeps, 4 s, between the two launch calls when
                    ' slot 3 is configured, and only one sleep, 2 s, when slot 3 is "Not
                    ' Configured".
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "DCSWEBVIEWER" Then
                    ' Adding a new app type means adding an ElseIf like this one to all twenty
                    ' slot blocks; a block left without it launches nothing for that value while
                    ' still logging the attempt and, from slot 2 on, sleeping.
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "CUSTOM01" Then
                    ' The five custom values map one to one: CUSTOM01 to
                    ' EXTERNAL_APPS_CUS_01_LAUNCH, and so on through CUSTOM05 to
                    ' EXTERNAL_APPS_CUS_05_LAUNCH.
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT01 = "CUSTOM05" Then
                    ' CUSTOM05 is the last value tested. A slot value matching none of the
                    ' literals, including an empty string or Nothing, which Visual Basic's =
                    ' treats as equal to "", ends the chain here with nothing launched, although
                    ' the attempt entry has already been written.
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' The skip entry uses CAT_SKP rather than CAT_APP, and no sleep happens for a
                ' skipped slot, so unused slots add no waiting time. Example: with only slots 1, 2
                ' and 5 configured and a 1000 ms delay, sleeps happen before slots 2 and 5 only, 2
                ' s in total.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 1 Not Configured, Skipping")
            End If

            'APP2 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT02 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 2")

                ' A SIMULATOR value here puts the sim second, after slot 1's launcher and one
                ' delay: with a 3000 ms delay and STEAMVR in slot 1, the sim call comes about 3 s
                ' after the STEAMVR launcher returns. As in slot 1, the flag is set before the
                ' mode and build checks.
                If EXTERNAL_APPS_ORDER_SLOT02 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' A failed build check in any mode logs only this entry; no dialog is
                            ' shown, and processing continues with slot 3 after its own delay.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "OCULUSVR" Then
                    ' From this slot on, every launcher call is preceded by its slot's
                    ' Thread.Sleep of X_DELAY, so the app in slot 2 starts no sooner than one
                    ' delay after slot 1's launcher returns.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "TEAMSPEAK" Then
                    ' This branch list is a copy of slot 1's; all twenty blocks must be kept in
                    ' step by hand, since a value added to only one block launches only from that
                    ' slot.
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT02 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' Skipping slot 2 costs no sleep, so with slots 1 and 3 configured and a 1500 ms
                ' delay, slot 3's launcher is called about 1.5 s after slot 1's returns, not 3 s.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 2 Not Configured, Skipping")
            End If

            'APP3 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT03 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 3")

                ' SIMULATOR in slot 3 with slots 1 and 2 configured and a 2000 ms delay means two
                ' sleeps, about 4 s plus the two launchers' own time, before the sim call; the
                ' launchers of the earlier slots have all been called by then.
                If EXTERNAL_APPS_ORDER_SLOT03 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' BUILD_SELECTED is read when this slot is reached, after the
                            ' launchers of the earlier slots have run, not once before the slots
                            ' start.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            ' Any BUILD_SELECTED text other than "True", for example "False" or an
                            ' empty string, lands here in LAUNCH DCS MAIN mode.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "OCULUSVR" Then
                    ' OCULUSVR calls EXTERNAL_APPS_OCULUS_VR_LAUNCH on the same thread as the
                    ' sleeps, so slot 4 waits for it to return before its own delay starts.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "DCSWEBVIEWER" Then
                    ' DCSWEBVIEWER from slot 3 reaches the same launcher as from any other slot;
                    ' the slot number changes only timing and log text.
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT03 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' The slot number in this message is fixed text, so creating a new slot block from
                ' a copy means editing this message, the attempt entry and every field name inside
                ' the block.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 3 Not Configured, Skipping")
            End If

            'APP4 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT04 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 4")

                ' SIMULATOR in slot 4 reached with slots 1 to 3 configured waits three delays; at
                ' 1000 ms that is about 3 s plus launcher time after slot 1's launch. Slots 5 to
                ' 20 still run afterwards, each with its own delay, so apps can also be ordered
                ' after the sim.
                If EXTERNAL_APPS_ORDER_SLOT04 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' With BUILD_SELECTED not "True", slot 4's sim attempt ends here, and
                            ' because the flag was already set, the fallback after slot 20 will
                            ' not retry it.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "OCULUSVR" Then
                    ' Each block reads only its own field, EXTERNAL_APPS_ORDER_SLOT04 here; a
                    ' block reading another slot's field would launch that slot's app at this
                    ' position instead.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "TACVIEW" Then
                    ' TACVIEW, like every launcher here, is called without arguments, so no slot
                    ' number or delay is passed to it.
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT04 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' Slots are independent: a skipped slot 4 does not stop slots 5 to 20, and there
                ' is no early exit when all remaining slots are empty, so each still writes its
                ' own skip entry.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 4 Not Configured, Skipping")
            End If

            'APP5 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT05 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 5")

                ' With all of slots 1 to 4 configured and a 750 ms delay, the sim in slot 5 is
                ' called after four sleeps, 3 s in total, plus whatever time the four launchers
                ' took.
                If EXTERNAL_APPS_ORDER_SLOT05 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' This branch is taken when the mode is LAUNCH VR ON but the build
                            ' text is not "True"; no VR launch method is called for it.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "OCULUSVR" Then
                    ' OCULUSVR and STEAMVR are separate values, so both can be placed in different
                    ' slots and both launchers are called, in slot order.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "CUSTOM01" Then
                    ' CUSTOM01 in slot 5 calls EXTERNAL_APPS_CUS_01_LAUNCH exactly as it would
                    ' from slot 1; what that launcher starts is decided inside it, not here.
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT05 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' Skipped slots write no attempt entry, so the count of "Launching App in Slot"
                ' entries equals the number of configured slots, which is one more than the number
                ' of sleeps when slot 1 is configured and equal to it when slot 1 is not.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 5 Not Configured, Skipping")
            End If

            'APP6 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT06 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 6")

                ' If another slot also holds SIMULATOR, both slots run the mode branch, so the sim
                ' launch method is called twice in one run; the flag only decides the fallback,
                ' not later slots.
                If EXTERNAL_APPS_ORDER_SLOT06 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' This entry falls between slot 6's attempt entry and slot 7's delay,
                            ' so a failed sim attempt shows in sequence with the apps around it.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "OCULUSVR" Then
                    ' The launcher is chosen by string equality on EXTERNAL_APPS_ORDER_SLOT06
                    ' alone; a value with extra characters, such as a trailing space, matches none
                    ' of the literals and launches nothing.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "CUSTOM01" Then
                    ' The five CUSTOM values are tested after the named apps, but since each
                    ' literal is unique the testing order changes nothing about which launcher
                    ' runs.
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT06 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' With a delay of 0, as set for an empty or unparsable box, Thread.Sleep(0)
                ' returns almost at once and configured slots launch back to back; skipped slots
                ' like this one make no difference to timing either way.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 6 Not Configured, Skipping")
            End If

            'APP7 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT07 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 7")

                ' SIMULATOR in slot 7 after six configured slots at 2500 ms waits six sleeps, 15
                ' s, before its launch call, while the status set at the start still reads
                ' LAUNCHING EXTERNAL APPS.
                If EXTERNAL_APPS_ORDER_SLOT07 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' A failure here changes neither SIM_LAUNCH_MODE nor BUILD_SELECTED;
                            ' this method only reads them and never writes them.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "OCULUSVR" Then
                    ' OCULUSVR in slot 7 is reached only after slots 1 to 6 have each been skipped
                    ' or launched; no later slot can run before an earlier one.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "CUSTOM02" Then
                    ' The value-to-launcher mapping is repeated in each block rather than looked
                    ' up, so changing where CUSTOM02 leads means changing it in twenty places.
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT07 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' Skip entries use CAT_SKP while attempts and sim failures use CAT_APP, so
                ' filtering the log by category separates skipped slots from everything else.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 7 Not Configured, Skipping")
            End If

            'APP8 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT08 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 8")

                ' If slot 8 is the only configured slot, it still sleeps once before launching,
                ' because the sleep belongs to the configured slot, not to whether an earlier
                ' launch happened; at 1000 ms the sim call comes about 1 s after the start
                ' entries.
                If EXTERNAL_APPS_ORDER_SLOT08 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' After this entry, slot 8 is done; control moves to slot 9's check
                            ' with no wait beyond slot 9's own delay.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "OCULUSVR" Then
                    ' OCULUSVR's launcher is called whether or not an earlier slot has launched
                    ' the sim; nothing in this chain reads EXTERNAL_APPS_ORDER_SIM_LAUNCHED.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "DCSWEBVIEWER" Then
                    ' The launcher is called as a statement, so any value it might return is
                    ' discarded.
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT08 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' A run in which every slot so far has been skipped has spent no time asleep;
                ' waiting starts at the first configured slot after slot 1.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 8 Not Configured, Skipping")
            End If

            'APP9 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT09 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 9")

                ' SIMULATOR in slot 9 with only slots 1 and 5 also configured and a 4000 ms delay:
                ' sleeps happen before slot 5 and slot 9, 8 s in total, before the sim call.
                If EXTERNAL_APPS_ORDER_SLOT09 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' Every sim failure message has the same text; to tell which slot it
                            ' came from, read the "Launching App in Slot 9" entry just above it in
                            ' the log.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "OCULUSVR" Then
                    ' Placing OCULUSVR in slot 9 only changes how many delays can come before it;
                    ' the launcher called is the same as in any slot.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "CUSTOM03" Then
                    ' Custom values are handled like named apps: same delay, same attempt entry
                    ' and no extra checks before the launcher is called.
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT09 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' As in the attempt entry, the slot number in this skip message is fixed text, not
                ' computed.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 9 Not Configured, Skipping")
            End If

            'APP10 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT10 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 10")

                ' SIMULATOR in slot 10 behind nine configured slots at 1000 ms waits nine sleeps,
                ' about 9 s, before the call; slots 11 to 20 still run afterwards, so up to ten
                ' more apps can start after the sim.
                If EXTERNAL_APPS_ORDER_SLOT10 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' The build check runs for each SIMULATOR slot, so two SIMULATOR slots
                            ' with no build selected produce two of these entries.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "OCULUSVR" Then
                    ' No launcher receives the delay value, so pacing between apps comes only from
                    ' the sleeps in this method.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "TACVIEW" Then
                    ' When slots 1 to 9 are all configured, TACVIEW in slot 10 is called after
                    ' nine sleeps; at 500 ms that is 4.5 s plus launcher time.
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT10 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' A skipped slot 10 leaves the next configured slot to wait only its own single
                ' delay.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 10 Not Configured, Skipping")
            End If

            'APP11 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT11 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 11")

                ' SIMULATOR in slot 11 runs its mode branch even if an earlier slot already
                ' launched the sim, since the flag is only tested once, after slot 20.
                If EXTERNAL_APPS_ORDER_SLOT11 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' The Sub returns nothing, so its caller cannot learn from it that the
                            ' sim did not start; only this log entry records it.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "OCULUSVR" Then
                    ' Every configured slot from 2 on adds exactly one X_DELAY, so OCULUSVR here
                    ' adds one more delay to the run's total.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "CUSTOM01" Then
                    ' CUSTOM01 can appear here and in slot 5 at the same time; both calls happen,
                    ' in slot order.
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT11 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' A skipped slot costs one comparison and one log entry, with no other effect.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 11 Not Configured, Skipping")
            End If

            'APP12 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT12 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 12")

                ' SIMULATOR in slot 12 with slot 1 configured and slots 2 to 11 all skipped sleeps
                ' once, in slot 12 itself, so at 6000 ms the sim call comes about 6 s after slot
                ' 1's launcher returns.
                If EXTERNAL_APPS_ORDER_SLOT12 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' SIM_LAUNCH_MODE is one value for the whole run, so every SIMULATOR
                            ' slot uses the same mode branch.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "OCULUSVR" Then
                    ' A launcher that does not return holds back every later slot and the final
                    ' status change, since all launches share this one thread.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "OLYMPUSSERVER" Then
                    ' OLYMPUSSERVER in slot 12 is started after any OLYMPUSCLIENT placed in slots
                    ' 1 to 11 and before any placed in slots 13 to 20.
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT12 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' The skip test matches only the literal "Not Configured"; any other text, even an
                ' empty one, is treated as configured and costs a delay.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 12 Not Configured, Skipping")
            End If

            'APP13 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT13 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 13")

                ' SIMULATOR in slot 13 with slots 1 to 12 all configured and a 250 ms delay sleeps
                ' in slots 2 through 13, twelve times, 3 s in total, before the call.
                If EXTERNAL_APPS_ORDER_SLOT13 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' However many slots fail this check, the flag ends True, so the
                            ' fallback's "Launching Sim, Not Set in Order." entry is not written
                            ' afterwards.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "OCULUSVR" Then
                    ' Values are tested top down, with OCULUSVR first after SIMULATOR; the order
                    ' affects only how many comparisons run, not the outcome.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "SIMPLERADIO" Then
                    ' SIMULATOR's counterpart SIMPLERADIO again maps to EXTERNAL_APPS_SRS_LAUNCH;
                    ' a search for "SRS" alone will not find the slot value that leads here.
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT13 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' Skip for slot 13, logged under the same CAT_SKP category as every other skip.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 13 Not Configured, Skipping")
            End If

            'APP14 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT14 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 14")

                ' SIMULATOR in slot 14 reached after slots 1 to 13 all configured waits thirteen
                ' sleeps, 13 s at 1000 ms, plus launcher time.
                If EXTERNAL_APPS_ORDER_SLOT14 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' A failed VR ON attempt here does not stop or undo anything launched
                            ' by slots 1 to 13.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "OCULUSVR" Then
                    ' Which launcher runs here depends only on this slot's string, not on the mode
                    ' or build settings that govern SIMULATOR.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "CUSTOM01" Then
                    ' Duplicates across slots are not filtered, so CUSTOM01 here calls
                    ' EXTERNAL_APPS_CUS_01_LAUNCH even if an earlier slot already did.
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT14 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' Slot 14 skipped: no sleep, no attempt entry, and slot 15's check follows
                ' directly.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 14 Not Configured, Skipping")
            End If

            'APP 15 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT15 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 15")

                ' SIMULATOR in slot 15 leaves slots 16 to 20 to follow it; with slots 1 to 15 all
                ' configured and a 200 ms delay, fourteen sleeps, 2.8 s, come before the sim call.
                If EXTERNAL_APPS_ORDER_SLOT15 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            ' After a VR OFF failure in slot 15 the sim is tried again only if a
                            ' later slot also holds SIMULATOR; the fallback will not run.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "OCULUSVR" Then
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "OPENXR" Then
                    ' OPENXR still leads to EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH here; the value and
                    ' the method must be kept paired by hand in each block.
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT15 = "CUSTOM05" Then
                    ' Past CUSTOM05 an unmatched value has cost this slot one sleep and one
                    ' attempt entry with nothing launched.
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' Skip for slot 15; slots 16 to 20 are still checked in turn.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 15 Not Configured, Skipping")
            End If

            'APP16 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT16 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 16")

                ' SIMULATOR in slot 16 with only slots 1 and 16 configured sleeps once before the
                ' call; the fourteen skipped slots between them add only skip entries.
                If EXTERNAL_APPS_ORDER_SLOT16 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' The attempt entry just before this one names slot 16, which is the
                            ' only way to tie this message to its slot.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "OCULUSVR" Then
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "OPENCOMPOSITE" Then
                    ' OPENCOMPOSITE's launcher, like the rest, is called with no arguments, so
                    ' neither the slot number nor the delay reaches it.
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "CUSTOM01" Then
                    ' CUSTOM01 through CUSTOM05 are accepted in every slot, including the late
                    ' ones, with the same one-to-one mapping.
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT16 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' Four slots remain; each is still checked and logged even when all four are "Not
                ' Configured".
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 16 Not Configured, Skipping")
            End If

            'APP17 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT17 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 17")

                ' SIMULATOR in slot 17 with every earlier slot configured at 1000 ms waits sixteen
                ' sleeps, 16 s, before the call, while the status still reads LAUNCHING EXTERNAL
                ' APPS.
                If EXTERNAL_APPS_ORDER_SLOT17 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            ' A LAUNCH DCS MAIN failure at slot 17 ends here; slots 18 to 20 still
                            ' run after their own delays.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "OCULUSVR" Then
                    ' OCULUSVR this late still gets its own delay first, so it starts after
                    ' everything in slots 1 to 16.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "CUSTOM02" Then
                    ' CUSTOM02 calls EXTERNAL_APPS_CUS_02_LAUNCH here as in every other block.
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT17 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' A skipped slot 17 leaves slot 18, if configured, one delay behind slot 16's
                ' launch.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 17 Not Configured, Skipping")
            End If

            'APP18 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT18 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 18")

                ' SIMULATOR in slot 18 can have at most two apps after it, in slots 19 and 20.
                If EXTERNAL_APPS_ORDER_SLOT18 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            ' The same failure in the fallback writes the same text, preceded
                            ' there by "Launching Sim, Not Set in Order." instead of a slot
                            ' attempt entry.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "OCULUSVR" Then
                    ' OCULUSVR in slot 18; the chain below it is unchanged from slot 1's.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "TACVIEW" Then
                    ' TACVIEW in slot 18 is started after all apps and any sim placed in slots 1
                    ' to 17.
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT18 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' Skip for slot 18, with no effect on the sim flag.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 18 Not Configured, Skipping")
            End If

            'APP19 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT19 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 19")

                ' SIMULATOR in slot 19 leaves only slot 20 after it; with slots 1 to 18 configured
                ' and a 100 ms delay, eighteen sleeps, 1.8 s, come first.
                If EXTERNAL_APPS_ORDER_SLOT19 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            ' VR OFF without a build at slot 19; slot 20 still follows after its
                            ' delay if configured.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "OCULUSVR" Then
                    ' OCULUSVR in slot 19 uses the same launcher; only its position in time
                    ' changes.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "CUSTOM02" Then
                    ' CUSTOM02 in slot 19 is called one delay before anything in slot 20.
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "CUSTOM04" Then
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT19 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' Skip for slot 19; only slot 20 remains before the status is reset.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 19 Not Configured, Skipping")
            End If

            'APP20 Check and Launch
            If Not EXTERNAL_APPS_ORDER_SLOT20 = "Not Configured" Then

                'Sleep to prevent too many Launches at Once
                Thread.Sleep(X_DELAY)

                'Log the App Launch Attempt
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching App in Slot 20")

                ' SIMULATOR in the last slot makes the sim the final launch of the run, and the
                ' flag set here still keeps the fallback below from starting it again. With all
                ' twenty slots configured at 300 ms, the sim call follows nineteen sleeps, 5.7 s.
                If EXTERNAL_APPS_ORDER_SLOT20 = "SIMULATOR" Then

                    'Flag Sim as Launched
                    EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                    'Determine User Sim Launch Mode and Launch
                    If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS with VR enabled
                            LAUNCHDCSVRON()

                        Else
                            ' A failure in slot 20 is the last slot entry of the run; the flag is
                            ' already True, so no fallback entry follows it.
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSVROFF()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDCSMAIN()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If

                    ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                        'If have build available
                        If BUILD_SELECTED = "True" Then

                            'Launch DCS without VR enabled
                            LAUNCHDEDSERV()

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                        End If
                    End If

                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "OCULUSVR" Then
                    ' OCULUSVR in slot 20 is the last app launch; the status changes to idle as
                    ' soon as this launcher returns.
                    EXTERNAL_APPS_OCULUS_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "STEAMVR" Then
                    EXTERNAL_APPS_STEAM_VR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "OPENXR" Then
                    EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "OPENCOMPOSITE" Then
                    EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "TRACKIR" Then
                    EXTERNAL_APPS_TRACK_IR_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "TEAMSPEAK" Then
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "SIMPLERADIO" Then
                    EXTERNAL_APPS_SRS_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "TACVIEW" Then
                    EXTERNAL_APPS_TACVIEW_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "OLYMPUSCLIENT" Then
                    EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "OLYMPUSSERVER" Then
                    EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "DCSWEBVIEWER" Then
                    EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "CUSTOM01" Then
                    EXTERNAL_APPS_CUS_01_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "CUSTOM02" Then
                    EXTERNAL_APPS_CUS_02_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "CUSTOM03" Then
                    EXTERNAL_APPS_CUS_03_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "CUSTOM04" Then
                    ' CUSTOM04 calls EXTERNAL_APPS_CUS_04_LAUNCH, like the other custom mappings.
                    EXTERNAL_APPS_CUS_04_LAUNCH()
                ElseIf EXTERNAL_APPS_ORDER_SLOT20 = "CUSTOM05" Then
                    EXTERNAL_APPS_CUS_05_LAUNCH()
                End If
            Else
                ' After the last slot the status returns to idle, even though a fallback sim
                ' launch may still follow.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "App in Slot 20 Not Configured, Skipping")
            End If

            'Set Status
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
            ' The status is set to IDLE and painted before the fallback below runs, so when no
            ' slot held SIMULATOR the form already shows IDLE while the sim launch method runs.
            ' The fallback has no sleep, so the sim call directly follows the last configured
            ' slot's launcher: with slots 1 to 3 configured, no SIMULATOR slot and a 500 ms delay,
            ' the run sleeps 1 s and then calls the sim right after slot 3 returns. With launching
            ' enabled, EXTERNAL_APPS_ORDER_SIM_LAUNCHED ends every run True, whether a slot or the
            ' fallback set it.
            Me.Update()

            'If the Sim is not in the User Order, Launch it here
            If EXTERNAL_APPS_ORDER_SIM_LAUNCHED = False Then

                'Logging
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Sim, Not Set in Order.")

                'Set as Launched
                EXTERNAL_APPS_ORDER_SIM_LAUNCHED = True

                'Determine User Sim Launch Mode and Launch
                If SIM_LAUNCH_MODE = "LAUNCH VR ON" Then

                    'If have build available
                    If BUILD_SELECTED = "True" Then

                        'Launch DCS with VR enabled
                        LAUNCHDCSVRON()

                    Else
                        ' In the fallback, a missing build logs this entry right after "Launching
                        ' Sim, Not Set in Order.", and it is then the last entry the run writes.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                    End If

                ElseIf SIM_LAUNCH_MODE = "LAUNCH VR OFF" Then

                    'If have build available
                    If BUILD_SELECTED = "True" Then

                        'Launch DCS without VR enabled
                        LAUNCHDCSVROFF()

                    Else
                        ' The fallback's four mode branches match the slot copies; an unrecognised
                        ' SIM_LAUNCH_MODE leaves "Launching Sim, Not Set in Order." logged with
                        ' nothing launched.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                    End If

                ElseIf SIM_LAUNCH_MODE = "LAUNCH DCS MAIN" Then

                    'If have build available
                    If BUILD_SELECTED = "True" Then

                        'Launch DCS without VR enabled
                        LAUNCHDCSMAIN()

                    Else
                        ' In the fallback, LAUNCHDCSMAIN is called with no delay before it, unlike
                        ' a SIMULATOR slot from slot 2 on.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                    End If

                ElseIf SIM_LAUNCH_MODE = "DEDICATED SERVER" Then

                    'If have build available
                    If BUILD_SELECTED = "True" Then

                        'Launch DCS without VR enabled
                        LAUNCHDEDSERV()

                    Else
                        ' After the DEDICATED SERVER branch the method returns with nothing more
                        ' logged, so no closing entry marks the end of the sequence.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
                    End If
                End If
            End If
        End If

    End Sub

End Class
