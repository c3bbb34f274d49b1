' Runs the update of all builds, picks a local update source per slot, and sets up a new install
' by copying and running the updater. CHECK_AND_UPDATE_ALL_SCHEDULED is the single entry for both
' the button and the schedule, guarded by SCHEDULED_UPDATER_ALL_STATUS. A local-source click
' copies one slot's build name and path into the shared LOCAL_SOURCE fields, LOCAL_SOURCE_SELECT
' validates and applies them, and the dropdown ticks are then recomputed from the result. For a
' new install, UPDATER_PATH_CHECK and NEW_PATH_CHECK fill the status strings that
' INITILIZE_INSTALL_MERGED_MULTI_THREAD checks before it does anything on disk. Its logging and
' label writes go through WORKER_LOG and NEW_INSTALL_STATUS_UPDATE, which forward to the window's
' thread.
Imports System.IO

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "UPDATE ALL"
    ''' <summary>
    ''' Runs an update of all builds, in the order set in the update-all menu, and times it with
    ''' MASTER_UPDATE_ALL_TIMER. The run sets form controls directly, so it stays on the window's
    ''' thread (T11 is not used); its updater waits keep the window's messages moving. The run
    ''' clears SCHEDULED_UPDATER_ALL_STATUS when it ends, which ends the timer. FORM_MINI calls this
    ''' as FORM_MAIN.CHECK_AND_UPDATE_ALL_SCHEDULED.
    ''' </summary>
    Public Sub CHECK_AND_UPDATE_ALL_SCHEDULED()
        ' A second request while a run is active only writes these three log lines and returns, so
        ' a click and a scheduled trigger cannot start overlapping runs.
        If SCHEDULED_UPDATER_ALL_STATUS = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Update All Builds is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for Update All to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
            Return
        End If

        ' The flag is set before the timer and the run start, so a call that arrives during the
        ' run's waits, while window messages are still handled, is stopped by the check above.
        SCHEDULED_UPDATER_ALL_STATUS = True
        ' The four counters are reset before MASTER_UPDATE_ALL_TIMER starts, so each run's count
        ' begins at zero and does not continue from an earlier run.
        sec_upd = 0
        min_upd = 0
        hr_upd = 0
        day_upd = 0
        MASTER_UPDATE_ALL_TIMER.Start()
        CHECK_AND_UPDATE_ALL_SCHEDULED_IN_ORDER()
    End Sub

    ''' <summary>
    ''' The manual button goes through the same guarded entry, so clicking it during a scheduled run
    ''' only adds log lines.
    ''' </summary>
    Private Sub ADV_UPD_OPTIONS_UPDATE_ALL_BUTTON_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_UPDATE_ALL_BUTTON.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE ALL NOW SELECTED")
        CHECK_AND_UPDATE_ALL_SCHEDULED()
    End Sub

    ''' <summary>
    ''' The clock compares UserSetTime with TIME, so it is kept in the same "hh:mm:ss tt" text.
    ''' Loading the stored CustomSetTime into the picker also passes through here.
    ''' </summary>
    Private Sub ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL_TIME_PICKER_ValueChanged(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL_TIME_PICKER.ValueChanged
        ' "hh" is the 12-hour clock with a leading zero and "tt" is the AM/PM designator from the
        ' current culture; for example, a picker value of 14:05:00 is stored as "02:05:00 PM".
        UserSetTime = ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL_TIME_PICKER.Value.ToString("hh:mm:ss tt")
    End Sub

    ''' <summary>
    ''' Ticks, in the shared build dropdown, the build whose path the hovered update-all slot holds.
    ''' An unset slot ticks the clear item.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
        ' CStr turns a Nothing slot into "", so a slot that was never set is handled the same as
        ' an empty one.
        Dim SOURCE_PATH As String = CStr(UPDATE_ALL_MASTER_SLOT_PATH)
        ' The empty string and the "Not Configured" placeholder both count as unset.
        Dim SOURCE_SET As Boolean = Not (SOURCE_PATH = "" Or SOURCE_PATH = "Not Configured")
        ' Index i holds slot i+1 in both this array and ITEMS, so the two lists must keep the same
        ' twelve entries in the same order.
        Dim BUILD_PATHS() As Object = {SLOT1_BUILDPATH, SLOT2_BUILDPATH, SLOT3_BUILDPATH, SLOT4_BUILDPATH, SLOT5_BUILDPATH, SLOT6_BUILDPATH,
                                       SLOT7_BUILDPATH, SLOT8_BUILDPATH, SLOT9_BUILDPATH, SLOT10_BUILDPATH, SLOT11_BUILDPATH, SLOT12_BUILDPATH}
        Dim ITEMS() As ToolStripMenuItem = {UPDATE_ALL_SLOT_MENU_SLOT01, UPDATE_ALL_SLOT_MENU_SLOT02, UPDATE_ALL_SLOT_MENU_SLOT03, UPDATE_ALL_SLOT_MENU_SLOT04,
                                            UPDATE_ALL_SLOT_MENU_SLOT05, UPDATE_ALL_SLOT_MENU_SLOT06, UPDATE_ALL_SLOT_MENU_SLOT07, UPDATE_ALL_SLOT_MENU_SLOT08,
                                            UPDATE_ALL_SLOT_MENU_SLOT09, UPDATE_ALL_SLOT_MENU_SLOT10, UPDATE_ALL_SLOT_MENU_SLOT11, UPDATE_ALL_SLOT_MENU_SLOT12}
        ' An item is ticked only when the whole string matches, so the same folder written with a
        ' trailing backslash will not tick. If two slots hold the same build path, both are
        ' ticked.
        For i = 0 To 11
            ITEMS(i).Checked = SOURCE_SET AndAlso SOURCE_PATH = CStr(BUILD_PATHS(i))
        Next
        ' If a set path matches no slot's build path, no item is ticked at all, because the clear
        ' item also stays unticked.
        UPDATE_ALL_SLOT_MENU_SLOT_CLEAR.Checked = Not SOURCE_SET
    End Sub
#End Region

#Region "LOCAL SOURCE"
    ''' <summary>
    ''' Each slot handler copies its slot's build name and path into the shared LOCAL_SOURCE fields
    ''' before calling LOCAL_SOURCE_SELECT, which reads them. The copy has to come first.
    ''' </summary>
    Private Sub LOCAL_SOURCE_MENU_SLOT_01_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_01.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #1 LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = SLOT1_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT1_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub
    Private Sub LOCAL_SOURCE_MENU_SLOT_02_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_02.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #2 LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = SLOT2_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT2_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub
    Private Sub LOCAL_SOURCE_MENU_SLOT_03_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_03.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #3 LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = SLOT3_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT3_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub
    Private Sub LOCAL_SOURCE_MENU_SLOT_04_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_04.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #4 LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = SLOT4_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT4_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub
    Private Sub LOCAL_SOURCE_MENU_SLOT_05_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_05.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #5 LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = SLOT5_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT5_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub
    Private Sub LOCAL_SOURCE_MENU_SLOT_06_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_06.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #6 LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = SLOT6_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT6_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub
    Private Sub LOCAL_SOURCE_MENU_SLOT_07_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_07.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #7 LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = SLOT7_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT7_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub
    Private Sub LOCAL_SOURCE_MENU_SLOT_08_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_08.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #8 LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = SLOT8_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT8_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub

    ''' <summary>
    ''' Stores the chosen source into the slot named by SELECTED_SLOT_LOCAL_SOURCE, through
    ''' APPLY_LOCAL_SOURCE. A source folder that does not exist is stored as "Not Configured".
    ''' </summary>
    Private Sub LOCAL_SOURCE_SELECT()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Scanning For Local Source Selection")
        ' An empty or Nothing path fails this test and takes the "Not Configured" branch.
        If My.Computer.FileSystem.DirectoryExists(CStr(LOCAL_SOURCE_PATH)) Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source Path Valid")
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source Path Not Valid")
            ' Name and path are both replaced, so the slot never keeps a readable name alongside a
            ' folder that does not exist.
            LOCAL_SOURCE_NAME = "Not Configured"
            LOCAL_SOURCE_PATH = "Not Configured"
        End If
        ' APPLY_LOCAL_SOURCE runs after the check, so it receives either an existing folder or the
        ' placeholders.
        APPLY_LOCAL_SOURCE()
        ' The build menu's update items read the selected slot's source from here.
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = CStr(LOCAL_SOURCE_PATH)
        ' The ticks are rebuilt from the checked path. An invalid choice therefore ticks the clear
        ' item rather than the clicked slot: "Not Configured" makes SOURCE_SET False.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub

    ''' <summary>
    ''' Ticks, in the shared local-source dropdown, the build whose path the hovered or clicked slot
    ''' uses as its source. An unset source ticks the clear item. FORM_MINI calls this as
    ''' FORM_MAIN.MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK.
    ''' </summary>
    Public Sub MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
        ' Matching works as in MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK but against the
        ' local-source items, so the two methods need to change together when slots are added or
        ' reordered.
        Dim SOURCE_PATH As String = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        Dim SOURCE_SET As Boolean = Not (SOURCE_PATH = "" Or SOURCE_PATH = "Not Configured")
        Dim BUILD_PATHS() As Object = {SLOT1_BUILDPATH, SLOT2_BUILDPATH, SLOT3_BUILDPATH, SLOT4_BUILDPATH, SLOT5_BUILDPATH, SLOT6_BUILDPATH,
                                       SLOT7_BUILDPATH, SLOT8_BUILDPATH, SLOT9_BUILDPATH, SLOT10_BUILDPATH, SLOT11_BUILDPATH, SLOT12_BUILDPATH}
        Dim ITEMS() As ToolStripMenuItem = {LOCAL_SOURCE_MENU_SLOT_01, LOCAL_SOURCE_MENU_SLOT_02, LOCAL_SOURCE_MENU_SLOT_03, LOCAL_SOURCE_MENU_SLOT_04,
                                            LOCAL_SOURCE_MENU_SLOT_05, LOCAL_SOURCE_MENU_SLOT_06, LOCAL_SOURCE_MENU_SLOT_07, LOCAL_SOURCE_MENU_SLOT_08,
                                            LOCAL_SOURCE_MENU_SLOT_09, LOCAL_SOURCE_MENU_SLOT_10, LOCAL_SOURCE_MENU_SLOT_11, LOCAL_SOURCE_MENU_SLOT_12}
        For i = 0 To 11
            ITEMS(i).Checked = SOURCE_SET AndAlso SOURCE_PATH = CStr(BUILD_PATHS(i))
        Next
        LOCAL_SOURCE_MENU_SLOT_CLEAR.Checked = Not SOURCE_SET
    End Sub

    ''' <summary>
    ''' Fills the local-source settings menu with one three-line entry per slot and pops it up on
    ''' the button, like the update-all build order button does with its menu.
    ''' </summary>
    Private Sub ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES.Click
        ' Empty names and paths are rewritten to the placeholder in the fields themselves, not
        ' only in the menu text, so once this menu has opened those fields no longer hold "".
        If SLOT1_LOCAL_SOURCE_NAME = "" Then SLOT1_LOCAL_SOURCE_NAME = "Not Configured"
        If SLOT1_LOCAL_SOURCE_PATH = "" Then SLOT1_LOCAL_SOURCE_PATH = "Not Configured"
        If SLOT2_LOCAL_SOURCE_NAME = "" Then SLOT2_LOCAL_SOURCE_NAME = "Not Configured"
        If SLOT2_LOCAL_SOURCE_PATH = "" Then SLOT2_LOCAL_SOURCE_PATH = "Not Configured"
        If SLOT3_LOCAL_SOURCE_NAME = "" Then SLOT3_LOCAL_SOURCE_NAME = "Not Configured"
        If SLOT3_LOCAL_SOURCE_PATH = "" Then SLOT3_LOCAL_SOURCE_PATH = "Not Configured"
        If SLOT4_LOCAL_SOURCE_NAME = "" Then SLOT4_LOCAL_SOURCE_NAME = "Not Configured"
        If SLOT4_LOCAL_SOURCE_PATH = "" Then SLOT4_LOCAL_SOURCE_PATH = "Not Configured"
        If SLOT5_LOCAL_SOURCE_NAME = "" Then SLOT5_LOCAL_SOURCE_NAME = "Not Configured"
        If SLOT5_LOCAL_SOURCE_PATH = "" Then SLOT5_LOCAL_SOURCE_PATH = "Not Configured"
        If SLOT6_LOCAL_SOURCE_NAME = "" Then SLOT6_LOCAL_SOURCE_NAME = "Not Configured"
        If SLOT6_LOCAL_SOURCE_PATH = "" Then SLOT6_LOCAL_SOURCE_PATH = "Not Configured"
        If SLOT7_LOCAL_SOURCE_NAME = "" Then SLOT7_LOCAL_SOURCE_NAME = "Not Configured"
        If SLOT7_LOCAL_SOURCE_PATH = "" Then SLOT7_LOCAL_SOURCE_PATH = "Not Configured"
        If SLOT8_LOCAL_SOURCE_NAME = "" Then SLOT8_LOCAL_SOURCE_NAME = "Not Configured"
        If SLOT8_LOCAL_SOURCE_PATH = "" Then SLOT8_LOCAL_SOURCE_PATH = "Not Configured"
        If SLOT9_LOCAL_SOURCE_NAME = "" Then SLOT9_LOCAL_SOURCE_NAME = "Not Configured"
        If SLOT9_LOCAL_SOURCE_PATH = "" Then SLOT9_LOCAL_SOURCE_PATH = "Not Configured"
        If SLOT10_LOCAL_SOURCE_NAME = "" Then SLOT10_LOCAL_SOURCE_NAME = "Not Configured"
        If SLOT10_LOCAL_SOURCE_PATH = "" Then SLOT10_LOCAL_SOURCE_PATH = "Not Configured"
        If SLOT11_LOCAL_SOURCE_NAME = "" Then SLOT11_LOCAL_SOURCE_NAME = "Not Configured"
        If SLOT11_LOCAL_SOURCE_PATH = "" Then SLOT11_LOCAL_SOURCE_PATH = "Not Configured"
        If SLOT12_LOCAL_SOURCE_NAME = "" Then SLOT12_LOCAL_SOURCE_NAME = "Not Configured"
        If SLOT12_LOCAL_SOURCE_PATH = "" Then SLOT12_LOCAL_SOURCE_PATH = "Not Configured"

        ' Each entry is three lines: a label, the name, then the path. For example, slot 3 with
        ' nothing set shows "Slot #3 Local Source: ", then "Not Configured" twice.
        LOCAL_SOURCE_SETTINGS_MENU_SLOT01.Text = "Slot #1 Local Source: " & Environment.NewLine & SLOT1_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT1_LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT02.Text = "Slot #2 Local Source: " & Environment.NewLine & SLOT2_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT2_LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT03.Text = "Slot #3 Local Source: " & Environment.NewLine & SLOT3_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT3_LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT04.Text = "Slot #4 Local Source: " & Environment.NewLine & SLOT4_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT4_LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT05.Text = "Slot #5 Local Source: " & Environment.NewLine & SLOT5_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT5_LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT06.Text = "Slot #6 Local Source: " & Environment.NewLine & SLOT6_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT6_LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT07.Text = "Slot #7 Local Source: " & Environment.NewLine & SLOT7_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT7_LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT08.Text = "Slot #8 Local Source: " & Environment.NewLine & SLOT8_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT8_LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT09.Text = "Slot #9 Local Source: " & Environment.NewLine & SLOT9_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT9_LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT10.Text = "Slot #10 Local Source: " & Environment.NewLine & SLOT10_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT10_LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT11.Text = "Slot #11 Local Source: " & Environment.NewLine & SLOT11_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT11_LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT12.Text = "Slot #12 Local Source: " & Environment.NewLine & SLOT12_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT12_LOCAL_SOURCE_PATH

        LOCAL_SOURCE_SETTINGS_MENU.Show()
        LOCAL_SOURCE_SETTINGS_MENU.Hide()
        ' The point is measured from the button's top-left corner, so the menu opens 10 pixels
        ' right of it and 10 pixels down.
        LOCAL_SOURCE_SETTINGS_MENU.Show(ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES, New Point(10, 10))
    End Sub
#End Region

#Region "NEW INSTALL"
    ''' <summary>
    ''' Runs on T8 after INITIALIZE_INSTALL_MERGED has taken the updater, the destination and the
    ''' local source. Stage 1 puts a copy of the updater in the destination's bin folder, stage 2
    ''' writes the local source file, stage 3 runs the copied updater on the chosen branch and waits
    ''' for it. UPDATER_MANUAL_INIT_STATUS leaves "In Progress" on every path, which stops
    ''' MASTER_CUST_INSTALL_TIMER. The log and the status label are written on the window's thread.
    ''' </summary>
    Private Sub INITILIZE_INSTALL_MERGED_MULTI_THREAD()
        ' All three stages are reset to Pending and shown before the checks, so a repeated run
        ' does not show stage results from the previous attempt.
        WORKER_LOG(CAT_APP, "Initializing New DCS Install")
        NEW_INSTALL_INIT_STAGE1_STATUS = "Pending"
        NEW_INSTALL_INIT_STAGE2_STATUS = "Pending"
        NEW_INSTALL_INIT_STAGE3_STATUS = "Pending"
        NEW_INSTALL_STATUS_UPDATE()

        ' If any input is still "Not Set", the method stops before touching the disk. The overall
        ' status becomes Failed, and the label keeps the Pending stages written just above,
        ' because this exit skips the final refresh.
        If NEW_INSTALL_INIT_UPDATER_STATUS = "Not Set" Or NEW_INSTALL_INIT_NEWPATH_STATUS = "Not Set" Or NEW_INSTALL_INIT_BRANCH_STATUS = "Not Set" Then
            WORKER_LOG(CAT_ERR, "Updater Path, New Install Path or Branch Not Set, Initialization Cancelled")
            UPDATER_MANUAL_INIT_STATUS = "Failed"
            Exit Sub
        End If

        ' The branch status reads "<branch> Branch"; the three named branches map to the updater's
        ' names, as the update launchers do.
        Dim NEW_INSTALL_BRANCH As String
        ' For example, "Open Beta Branch" becomes "openbeta".
        If NEW_INSTALL_INIT_BRANCH_STATUS = "Release Branch" Then
            NEW_INSTALL_BRANCH = "release"
        ElseIf NEW_INSTALL_INIT_BRANCH_STATUS = "Open Beta Branch" Then
            NEW_INSTALL_BRANCH = "openbeta"
        ElseIf NEW_INSTALL_INIT_BRANCH_STATUS = "Open Alpha Branch" Then
            NEW_INSTALL_BRANCH = "openalpha"
        Else
            ' Any other status is taken to end with " Branch" and loses that suffix; for example,
            ' "Custom Branch" becomes "Custom".
            NEW_INSTALL_BRANCH = NEW_INSTALL_INIT_BRANCH_STATUS.Substring(0, NEW_INSTALL_INIT_BRANCH_STATUS.Length - " Branch".Length)
        End If

        Dim NEW_INSTALL_UPDATER As String = NEW_INSTALL_PATH & "\bin\" & Path.GetFileName(CStr(UPDATER_PATH))
        Try
            WORKER_LOG(CAT_APP, "Initialization Stage 1: Copying Updater to " & NEW_INSTALL_PATH & "\bin")
            NEW_INSTALL_INIT_STAGE1_STATUS = "In Progress"
            NEW_INSTALL_STATUS_UPDATE()
            ' CreateDirectory also succeeds when bin already exists. The overwrite flag on
            ' CopyFile replaces a copy left by an earlier attempt.
            My.Computer.FileSystem.CreateDirectory(NEW_INSTALL_PATH & "\bin")
            My.Computer.FileSystem.CopyFile(CStr(UPDATER_PATH), NEW_INSTALL_UPDATER, True)
            NEW_INSTALL_INIT_STAGE1_STATUS = "Complete"

            WORKER_LOG(CAT_APP, "Initialization Stage 2: Local Source")
            NEW_INSTALL_INIT_STAGE2_STATUS = "In Progress"
            NEW_INSTALL_STATUS_UPDATE()
            ' Only the exact placeholder skips the file. Otherwise the source text is written, and
            ' the False append flag replaces any earlier file rather than adding to it.
            If NEW_INSTALL_SOURCE <> "Not Configured" Then
                My.Computer.FileSystem.WriteAllText(NEW_INSTALL_PATH & "\dcs_local_source.txt", CStr(NEW_INSTALL_SOURCE), False)
                WORKER_LOG(CAT_NFO, "Local Source TXT Generated")
            Else
                WORKER_LOG(CAT_NFO, "No Local Source Selected")
            End If
            NEW_INSTALL_INIT_STAGE2_STATUS = "Complete"

            WORKER_LOG(CAT_APP, "Initialization Stage 3: Running Updater, Target Branch: " & NEW_INSTALL_BRANCH)
            NEW_INSTALL_INIT_STAGE3_STATUS = "In Progress"
            NEW_INSTALL_STATUS_UPDATE()
            ' WaitForExit blocks this worker thread, not the window, until the updater process
            ' closes. Stage 3 is marked Complete after it exits, whatever its exit code.
            Dim p As New Process
            p.StartInfo.UseShellExecute = True
            ' With the branch mapped above, the command line reads, for example, "update
            ' @openbeta".
            p.StartInfo.Arguments = "update @" & NEW_INSTALL_BRANCH
            p.StartInfo.FileName = NEW_INSTALL_UPDATER
            p.StartInfo.WorkingDirectory = NEW_INSTALL_PATH & "\bin"
            p.Start()
            p.WaitForExit()
            NEW_INSTALL_INIT_STAGE3_STATUS = "Complete"

            WORKER_LOG(CAT_APP, "New DCS Install Initialized: " & NEW_INSTALL_PATH)
            UPDATER_MANUAL_INIT_STATUS = "Complete"
        Catch ex As Exception When IsDisposed OrElse Not IsHandleCreated
            ' The window has closed while the updater ran: T8 ends with no more writes.
            Exit Sub
        Catch ex As Exception
            WORKER_LOG(CAT_ERR, "#### EXCEPTION ####")
            WORKER_LOG(CAT_ERR, "New DCS Install Initialization Failed")
            ' Only the stage that was In Progress when the exception was thrown is marked Failed.
            ' Earlier stages stay Complete and later ones stay Pending; for example, a copy error
            ' leaves stage 1 Failed and stages 2 and 3 Pending.
            If NEW_INSTALL_INIT_STAGE1_STATUS = "In Progress" Then NEW_INSTALL_INIT_STAGE1_STATUS = "Failed"
            If NEW_INSTALL_INIT_STAGE2_STATUS = "In Progress" Then NEW_INSTALL_INIT_STAGE2_STATUS = "Failed"
            If NEW_INSTALL_INIT_STAGE3_STATUS = "In Progress" Then NEW_INSTALL_INIT_STAGE3_STATUS = "Failed"
            UPDATER_MANUAL_INIT_STATUS = "Failed"
        End Try
        ' This refresh runs after success and after the general failure, so the label shows the
        ' final stage results. The early exits return before reaching it.
        NEW_INSTALL_STATUS_UPDATE()
    End Sub

    Private Sub UPDATER_PATH_CHECK()
        ' A missing file or an empty path fails this test.
        If My.Computer.FileSystem.FileExists(CStr(UPDATER_PATH)) Then
            ' When the path is valid, the status holds the path itself, which the label then
            ' shows. "Not Set" is the only value the install treats as missing.
            NEW_INSTALL_INIT_UPDATER_STATUS = UPDATER_PATH
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Updater Path Valid: " & UPDATER_PATH)
        Else
            NEW_INSTALL_INIT_UPDATER_STATUS = "Not Set"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Updater Path Not Valid")
        End If
        NEW_INSTALL_STATUS_UPDATE()
    End Sub

    ''' <summary>
    ''' The typed entry gives "" when cancelled and "Not Configured" when left as offered; both
    ''' leave the path unset.
    ''' </summary>
    Private Sub NEW_PATH_CHECK()
        ' Any other text is accepted without checking that the folder exists; stage 1 creates its
        ' bin folder under it.
        If NEW_INSTALL_PATH = "" Or NEW_INSTALL_PATH = "Not Configured" Then
            NEW_INSTALL_INIT_NEWPATH_STATUS = "Not Set"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "New Install Path Not Set")
        Else
            NEW_INSTALL_INIT_NEWPATH_STATUS = NEW_INSTALL_PATH
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "New Install Path: " & NEW_INSTALL_PATH)
        End If
        NEW_INSTALL_STATUS_UPDATE()
    End Sub

    ''' <summary>
    ''' A log line from a worker thread (new install, sim and module scans), written on the window's thread.
    ''' </summary>
    Private Sub WORKER_LOG(CATEGORY As String, TEXT As String)
        ' On a worker thread, Invoke calls this same method again on the window's thread and waits
        ' until the line has been appended. This keeps log lines in the order the worker wrote
        ' them.
        If InvokeRequired Then
            Invoke(New Action(Of String, String)(AddressOf WORKER_LOG), CATEGORY, TEXT)
        Else
            ' CUR_DATE and TIME are read at the moment the line is appended on the window's
            ' thread.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CATEGORY & TEXT)
        End If
    End Sub

    ''' <summary>
    ''' The same six-line status the branch handlers in
    ''' FORM_MAIN.LaunchUpdateUserAndNewInstallBranch.vb build.
    ''' </summary>
    Private Sub NEW_INSTALL_STATUS_UPDATE()
        ' The Return after Invoke stops the label text from also being built and set on the worker
        ' thread.
        If InvokeRequired Then
            Invoke(New MethodInvoker(AddressOf NEW_INSTALL_STATUS_UPDATE))
            Return
        End If
        ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS.Text = "Updater Path: " & NEW_INSTALL_INIT_UPDATER_STATUS & Environment.NewLine &
                                                        "New Install Path: " & NEW_INSTALL_INIT_NEWPATH_STATUS & Environment.NewLine &
                                                        "New Install Branch: " & NEW_INSTALL_INIT_BRANCH_STATUS & Environment.NewLine &
                                                        "Initialization Stage 1: " & NEW_INSTALL_INIT_STAGE1_STATUS & Environment.NewLine &
                                                        "Initialization Stage 2: " & NEW_INSTALL_INIT_STAGE2_STATUS & Environment.NewLine &
                                                        "Initialization Stage 3: " & NEW_INSTALL_INIT_STAGE3_STATUS
    End Sub
#End Region

End Class
