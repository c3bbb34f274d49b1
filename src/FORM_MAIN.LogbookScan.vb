' Loads the logbook.lua file under SELECTED_SAVEGPATH's MissionEditor folder into
' HOME_LOGBOOK_RICHTEXT_BOX, rewrites deep tab runs as quoted stage markers, and saves the result
' as logbook_temp.lua before LOGBOOK_SCAN_DETAILS runs. The LOGBOOK_ fields below are shared with
' that sub and reset to "No Data" at the start of each scan, so a failed scan never shows values
' from an earlier build. Read failures and clean-up or detail failures are handled at separate
' levels, and each logs a warning and leaves placeholder text in the labels.
Imports System.IO
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.Win32
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    '========================================================
    'LOGBOOK_SCAN() DETAILS COLLECTIONS
    '========================================================
    Dim LOGBOOK_NAME As String
    ''' <summary>
    ''' Has no As clause, so it is typed Object, as are the _RND fields below; each still gets a
    ''' string on reset.
    ''' </summary>
    Dim LOGBOOK_NATION
    Dim LOGBOOK_CALLSIGN As String
    Dim LOGBOOK_RANK As String
    Dim LOGBOOK_SQN As String
    Dim LOGBOOK_COMMISSIONED As String
    Dim LOGBOOK_CREATED As String

    Dim LOGBOOK_FLT_TIME As String
    Dim LOGBOOK_FLT_TIME_RND
    Dim LOGBOOK_FLT_TIME_DAY As String
    Dim LOGBOOK_FLT_TIME_DAY_RND
    Dim LOGBOOK_FLT_TIME_NIGHT As String
    Dim LOGBOOK_FLT_TIME_NIGHT_RND
    Dim LOGBOOK_FLT_AAREFUELS As String
    Dim LOGBOOK_FLT_MISSIONS As String
    Dim LOGBOOK_FLT_CAMPAIGNS As String
    Dim LOGBOOK_FLT_LANDINGS As String
    Dim LOGBOOK_FLT_EJECTIONS As String
    Dim LOGBOOK_FLT_AAKILLS As String
    Dim LOGBOOK_FLT_AGKILLS As String
    Dim LOGBOOK_FLT_DEATHS As String
    Dim LOGBOOK_FLT_KDRATIO As String
    Dim LOGBOOK_FLT_FAAKILLS As String
    Dim LOGBOOK_FLT_FAGKILLS As String

    ''' <summary>
    ''' Runs on the UI thread: logs the start, optionally shows progress, starts
    ''' MASTER_SG_SCAN_TIMER, resets every field, then reads, rewrites and hands off to
    ''' LOGBOOK_SCAN_DETAILS.
    ''' </summary>
    Private Sub LOGBOOK_SCAN()


        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Scanning Selected Build Pilot Logbook")

        ' APP_STARTUP is compared as text, so progress controls are only shown when it holds
        ' exactly "False".
        If APP_STARTUP = "False" Then
            HOME_APP_STATUS.Text = "APP STATUS: SCANNING LOGBOOK DATA..."
            HOME_PROCESS_BUILD_SCANNER_BUTTON.Text = "Build Scan : Active"

            'PROGRESS INDICATOR VISIBILITY
            HOME_PROGRESS_BAR_01.Value = 0
            HOME_PROGRESS_BAR_01.Visible = True
            HOME_PROGRESS_PERCENT.Visible = True

            ' Forces a repaint so the status text and progress bar appear before the file work
            ' blocks the UI thread.
            Me.Update()

        End If

        'INITIATES SCAN TIMER AS LOGBOOK READ MAY NEED TO DECODE EACH LINE IF UN-ENCODED
        MASTER_SG_SCAN_TIMER.Start()

        'CLEAR COLLECTIONS
        LOGBOOK_NAME = "No Data"
        ' Resetting before the read means any field that LOGBOOK_SCAN_DETAILS does not set keeps
        ' "No Data".
        LOGBOOK_NATION = "No Data"
        LOGBOOK_CALLSIGN = "No Data"
        LOGBOOK_RANK = "No Data"
        LOGBOOK_SQN = "No Data"
        LOGBOOK_COMMISSIONED = "No Data"
        LOGBOOK_CREATED = "No Data"

        LOGBOOK_FLT_TIME = "No Data"
        LOGBOOK_FLT_TIME_RND = "No Data"
        LOGBOOK_FLT_TIME_DAY = "No Data"
        LOGBOOK_FLT_TIME_DAY_RND = "No Data"
        LOGBOOK_FLT_TIME_NIGHT = "No Data"
        LOGBOOK_FLT_TIME_NIGHT_RND = "No Data"
        LOGBOOK_FLT_AAREFUELS = "No Data"
        LOGBOOK_FLT_MISSIONS = "No Data"
        LOGBOOK_FLT_CAMPAIGNS = "No Data"
        LOGBOOK_FLT_LANDINGS = "No Data"
        LOGBOOK_FLT_EJECTIONS = "No Data"
        LOGBOOK_FLT_AAKILLS = "No Data"
        LOGBOOK_FLT_AGKILLS = "No Data"
        LOGBOOK_FLT_DEATHS = "No Data"
        LOGBOOK_FLT_KDRATIO = "No Data"
        LOGBOOK_FLT_FAAKILLS = "No Data"
        LOGBOOK_FLT_FAGKILLS = "No Data"

        Try
            'READS ALL TEXT -> TEXTBOX
            HOME_LOGBOOK_RICHTEXT_BOX.Text = System.IO.File.ReadAllText(SELECTED_SAVEGPATH & "\MissionEditor\logbook.lua")


            ' Failures in the clean-up, the temp write or the detail scan are caught here, logged
            ' as warnings, and the labels get the placeholder text. A failed read of logbook.lua
            ' reaches the outer handler, which does the same.
            Try
                'SEARCHES THROUGH *.lua FILE AND CLEANS UP BAD ENTRIES
                HOME_LOGBOOK_RICHTEXT_BOX.Text = HOME_LOGBOOK_RICHTEXT_BOX.Text.Replace(vbTab & vbTab & vbTab & vbTab & vbTab, Chr(34) & "Stage5" & Chr(34))
                ' The order matters because it runs longest first. If the three-tab rule ran
                ' first, a run of five tabs would become "Stage3" plus two tabs and would never
                ' match the five-tab rule. In this order the five tabs become "Stage5".
                HOME_LOGBOOK_RICHTEXT_BOX.Text = HOME_LOGBOOK_RICHTEXT_BOX.Text.Replace(vbTab & vbTab & vbTab & vbTab, Chr(34) & "Stage4" & Chr(34))
                HOME_LOGBOOK_RICHTEXT_BOX.Text = HOME_LOGBOOK_RICHTEXT_BOX.Text.Replace(vbTab & vbTab & vbTab, Chr(34) & "Stage3" & Chr(34))

                'WRITES CLEAN UP CONTENTS TO *.LUA FILE
                My.Computer.FileSystem.WriteAllText(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", HOME_LOGBOOK_RICHTEXT_BOX.Text, True)

                'CALLS SUB TO START PROCESS OF DETAIL SEARCH AND COLLECTION
                Try
                    ' Called only after logbook_temp.lua has been written, because a failure in
                    ' the clean-up or the write skips this call.
                    LOGBOOK_SCAN_DETAILS()

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Scan logbook.lua Details: " & ex.Message)
                    ' Only this call's exceptions reach this handler. A failure here does not stop
                    ' the temp file that was already written.
                    LOGBOOK_NODATA()
                End Try

            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Clean Up or Write logbook_temp.lua File: " & ex.Message)
                LOGBOOK_NODATA()
            End Try


        Catch ex As Exception
            ' This handler is reached mainly by a failed ReadAllText, because the inner handlers
            ' catch their own errors. Unlike those handlers, it does not log ex.Message.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read logbook.lua File")

            'PERFORMS GUI COSMETIC TO SHOW WHEN NO FILE PRESENT INDICATING WHAT NEEDS TO BE ADDED TO THE LOGBOOK COLLECTION DATA STRINGS
            HOME_LOGBOOK_PILOT_DATA.Text = "Logbook Pilot Information" & Environment.NewLine & "    Pilot Nation: No Data" & Environment.NewLine & "    Pilot Name: No Data" & Environment.NewLine & "    Pilot Callsign: No Data" & Environment.NewLine & "    Pilot Rank: No Data" & Environment.NewLine & "    Pilot Sqn.: No Data" & Environment.NewLine & "    Pilot Commission Date: No Data"
            ' These placeholder labels are built inline here instead of by LOGBOOK_NODATA, but
            ' they use the same "No Data" text as the reset fields.
            HOME_LOGBOOK_FLIGHT_DATA.Text = "Logbook Flight Statistics" & Environment.NewLine & "    Total Flight Time (Hrs): No Data" & Environment.NewLine & "    Total Daytime (Hrs): No Data" & Environment.NewLine & "    Total Nighttime (Hrs): No Data" & Environment.NewLine & "    Total Missions Flown: No Data" & Environment.NewLine & "    Total Campaigns Flown: No Data" & Environment.NewLine & "    Successful Aerial Refuels: No Data" & Environment.NewLine & "    Landings: No Data / Ejections: No Data"
            HOME_LOGBOOK_MISSION_DATA.Text = "Logbook Mission Statistics" & Environment.NewLine & "    Air To Air Kills: No Data" & Environment.NewLine & "    Air To Ground Kills: No Data" & Environment.NewLine & "    Deaths: No Data / Kill : Death Ratio: No Data" & Environment.NewLine & "    Friendly Fire AA: No Data / AG: No Data"

        End Try


    End Sub

#Region " REFERENCED HOME PAGE "


#End Region


End Class
