' Lets the user drag this compact window by its logo and passes each button press on to routines
' and state held on FORM_MAIN, so the form keeps no launch logic of its own. Dragging works across
' three handlers that share FORM_MAIN's drag flag and offsets: mouse-down sets them, mouse-move
' reads them and mouse-up clears the flag. Each launch button first stores a mode string in
' FORM_MAIN.SIM_LAUNCH_MODE. It then either hands off to the external-apps launcher or calls a
' direct launch routine. A direct launch needs BUILD_SELECTED to equal the string "True";
' otherwise a line is appended to FORM_MAIN's log.
Partial Public Class FORM_MINI
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "APPLICATION TITLE BAR"
    ''' <summary>
    ''' Records where the cursor sits inside the form, in screen coordinates, so moving the form
    ''' keeps that grab point under the cursor.
    ''' </summary>
    Private Sub MINI_HOME_TELDEVIK_LOGO_MouseDown(sender As Object, e As MouseEventArgs) Handles MINI_HOME_TELDEVIK_LOGO.MouseDown
        FORM_MAIN.MOUSE_Drag = True
        FORM_MAIN.MOUSE_X = MousePosition.X - Me.Left
        FORM_MAIN.MOUSE_Y = MousePosition.Y - Me.Top
    End Sub

    Private Sub MINI_HOME_TELDEVIK_LOGO_MouseUp(sender As Object, e As MouseEventArgs) Handles MINI_HOME_TELDEVIK_LOGO.MouseUp
        ' Clearing the flag stops MouseMove from repositioning the form once the button is
        ' released.
        FORM_MAIN.MOUSE_Drag = False
    End Sub

    Private Sub MINI_HOME_TELDEVIK_LOGO_MouseMove(sender As Object, e As MouseEventArgs) Handles MINI_HOME_TELDEVIK_LOGO.MouseMove
        If FORM_MAIN.MOUSE_Drag = True Then
            ' Example: the cursor is at screen X 500 on press with Left 420, so MOUSE_X is 80;
            ' moving the cursor to X 600 puts Left at 520.
            Me.Top = Control.MousePosition.Y - FORM_MAIN.MOUSE_Y
            Me.Left = Control.MousePosition.X - FORM_MAIN.MOUSE_X
        End If
    End Sub
#End Region

#Region "HOME TAB - LAUNCH BUTTONS"
    Private Sub Button_HOME_LAUNCH_Click(sender As Object, e As EventArgs) Handles MINI_HOME_LAUNCH_BUTTON.Click

        ' The mode is set before branching, so it holds this button's value on both the
        ' external-apps path and the direct path.
        FORM_MAIN.SIM_LAUNCH_MODE = "LAUNCH DCS MAIN"

        ' When external-apps launching is enabled, the build check below is skipped entirely.
        If FORM_MAIN.EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = True Then
            FORM_MAIN.EXTERNAL_APPS_LAUNCH_NEW()
        Else
            ' BUILD_SELECTED is compared as text, so any value other than exactly "True",
            ' including an empty string, leads to the log message.
            If FORM_MAIN.BUILD_SELECTED = "True" Then
                FORM_MAIN.LAUNCHDCSMAIN()
            Else
                ' Log lines are built as a newline, then the date, time and category prefix, then
                ' the message.
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
            End If
        End If


    End Sub
    ''' <summary>
    ''' Same pattern as the main launch button, with the VR-on mode string and direct launch
    ''' routine.
    ''' </summary>
    Private Sub Button_HOME_LAUNCH_VR_ON_Click(sender As Object, e As EventArgs) Handles MINI_HOME_LAUNCH_VR_ON_BUTTON.Click

        FORM_MAIN.SIM_LAUNCH_MODE = "LAUNCH VR ON"

        If FORM_MAIN.EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = True Then
            FORM_MAIN.EXTERNAL_APPS_LAUNCH_NEW()
        Else
            If FORM_MAIN.BUILD_SELECTED = "True" Then
                FORM_MAIN.LAUNCHDCSVRON()
            Else
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same pattern, with the VR-off mode string and direct launch routine.
    ''' </summary>
    Private Sub Button_HOME_LAUNCH_VR_OFF_Click(sender As Object, e As EventArgs) Handles MINI_HOME_LAUNCH_VR_OFF_BUTTON.Click

        FORM_MAIN.SIM_LAUNCH_MODE = "LAUNCH VR OFF"

        If FORM_MAIN.EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = True Then
            FORM_MAIN.EXTERNAL_APPS_LAUNCH_NEW()
        Else
            If FORM_MAIN.BUILD_SELECTED = "True" Then
                FORM_MAIN.LAUNCHDCSVROFF()
            Else
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
            End If

        End If
    End Sub
    ''' <summary>
    ''' Flips the main form's toggle rather than reading this checkbox's own state.
    ''' </summary>
    Private Sub CheckBox_MT_MODE_ENABLE_Click(sender As Object, e As EventArgs) Handles MINI_MT_MODE_ENABLE_CHECKBOX.Click
        If FORM_MAIN.HOME_MT_MODE_TOGGLE.Checked = True Then
            FORM_MAIN.HOME_MT_MODE_TOGGLE.Checked = False
        Else
            FORM_MAIN.HOME_MT_MODE_TOGGLE.Checked = True
        End If
    End Sub
    Private Sub Button_HOME_DEDSERV_Click(sender As Object, e As EventArgs) Handles MINI_HOME_DEDSERV_BUTTON.Click

        FORM_MAIN.SIM_LAUNCH_MODE = "DEDICATED SERVER"

        If FORM_MAIN.EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = True Then
            FORM_MAIN.EXTERNAL_APPS_LAUNCH_NEW()
        Else

            If FORM_MAIN.BUILD_SELECTED = "True" Then
                FORM_MAIN.LAUNCHDEDSERV()
            Else
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
            End If

        End If
    End Sub
    ''' <summary>
    ''' Unlike the launch buttons, this one leaves SIM_LAUNCH_MODE unchanged and ignores the
    ''' external-apps setting.
    ''' </summary>
    Private Sub Button_HOME_DEDSERV_GUI_Click(sender As Object, e As EventArgs) Handles MINI_HOME_DEDSERV_GUI_BUTTON.Click
        If FORM_MAIN.BUILD_SELECTED = "True" Then
            FORM_MAIN.LAUNCHWEBGUI()
        Else
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Unable to Launch GUI, No Build Selected")
        End If
    End Sub
    ''' <summary>
    ''' Handles MouseDown instead of Click so that it can tell the left and right buttons apart; any
    ''' other button does nothing.
    ''' </summary>
    Private Sub Button_HOME_UPDATE_Click(sender As Object, e As MouseEventArgs) Handles MINI_HOME_UPDATE_BUTTON.MouseDown

        If e.Button = MouseButtons.Left Then

            ' In "UPDATE ALL" mode no build check is made. A left press with a mode value other
            ' than these two does nothing.
            If FORM_MAIN.UPDATE_MASTER_MODE = "UPDATE ALL" Then
                FORM_MAIN.CHECK_AND_UPDATE_ALL_SCHEDULED()
            ElseIf FORM_MAIN.UPDATE_MASTER_MODE = "NORMAL" Then

                If FORM_MAIN.BUILD_SELECTED = "True" Then
                    FORM_MAIN.LAUNCHDCSUPDATE()
                Else
                    FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Unable to Launch Updater, No Build Selected")
                End If
            End If

        ElseIf e.Button = MouseButtons.Right Then

            ' A right press toggles the mode. Any value other than "NORMAL" resets it to "NORMAL",
            ' and both forms' button captions are updated to match.
            If FORM_MAIN.UPDATE_MASTER_MODE = "NORMAL" Then
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_USR & "UPDATER MASTER MODE SET TO UPDATE ALL")
                FORM_MAIN.UPDATE_MASTER_MODE = "UPDATE ALL"
                MINI_HOME_UPDATE_BUTTON.Text = "UPDATE ALL"
                FORM_MAIN.HOME_LAUNCH_UPDATE.Text = "UPDATE ALL"
            Else
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_USR & "UPDATER MASTER MODE SET TO NORMAL")
                FORM_MAIN.UPDATE_MASTER_MODE = "NORMAL"
                MINI_HOME_UPDATE_BUTTON.Text = "UPDATE"
                FORM_MAIN.HOME_LAUNCH_UPDATE.Text = "UPDATE"
            End If
        End If

    End Sub
    ''' <summary>
    ''' Guarded by the same BUILD_SELECTED text check as the launch buttons.
    ''' </summary>
    Private Sub Button_HOME_REPAIR_Click(sender As Object, e As EventArgs) Handles MINI_HOME_REPAIR_BUTTON.Click

        If FORM_MAIN.BUILD_SELECTED = "True" Then
            FORM_MAIN.LAUNCHDCSREPAIR()
        Else
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Unable to Launch Updater, No Build Selected")
        End If
    End Sub
    ''' <summary>
    ''' Guarded by the same BUILD_SELECTED text check; no mode string is set.
    ''' </summary>
    Private Sub Button_HOME_CLEAN_Click(sender As Object, e As EventArgs) Handles MINI_HOME_CLEAN_BUTTON.Click

        If FORM_MAIN.BUILD_SELECTED = "True" Then
            FORM_MAIN.LAUNCHDCSCLEAN()
        Else
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Unable to Launch Updater, No Build Selected")
        End If
    End Sub
    ''' <summary>
    ''' Guarded by the same BUILD_SELECTED check, with its own log message.
    ''' </summary>
    Private Sub Button_HOME_MODELVIEWER_Click(sender As Object, e As EventArgs) Handles MINI_HOME_MODELVIEWER_BUTTON.Click

        If FORM_MAIN.BUILD_SELECTED = "True" Then
            FORM_MAIN.LAUNCHDCSMODELVIEWER()
        Else
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Unable to Launch ModelViewer, No Build Selected")
        End If
    End Sub
#End Region

End Class
