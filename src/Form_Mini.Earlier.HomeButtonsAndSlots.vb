''' <summary>
''' A compact window that forwards its button clicks to methods on the shared default instance of
''' Form_Main, so launching, server, update, repair, clean, model viewer and slot selection all run
''' through the main form's logic. Closing here also runs the main form's close routine. The mini
''' button swaps the windows back and writes a timestamped entry to the main form's log box.
''' Form_Main also holds the state behind the mode checkbox.
''' </summary>
Public Class Form_Mini

    ''' <summary>
    ''' Field initializers run once when the form is constructed, so these stamps hold that moment;
    ''' log lines this form writes take the date and time at the moment they are written.
    ''' </summary>
    Private CurTime As Object = TimeOfDay.ToString("hh:mm:ss tt")
    Private TIME As Object = CurTime
    Private CUR_DATE As Object = Format(Now, "MM/dd/yyy") & " | "
    ''' <summary>
    ''' The category tag is padded so the message column lines up, giving entries shaped like
    ''' "MM/dd/yyy | hh:mm:ss tt | APP     | text".
    ''' </summary>
    Private CAT_APP As Object = " | APP     | "

    ''' <summary>
    ''' This form closes first, and then the main form's close routine runs.
    ''' </summary>
    Private Sub Button_HOME_CLOSE_Click(sender As Object, e As EventArgs) Handles Button_HOME_CLOSE.Click
        Me.Close()
        Form_Main.CLOSE_FORM()
    End Sub
    Private Sub Button_HOME_MINIMIZE_Click(sender As Object, e As EventArgs) Handles Button_HOME_MINIMIZE.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' The main form is shown before this one is hidden, so a window stays on screen throughout the
    ''' swap.
    ''' </summary>
    Private Sub Button_HOME_MINI_Click(sender As Object, e As EventArgs) Handles Button_HOME_MINI.Click
        Form_Main.Show()
        Me.Hide()
        ' The entry begins with a newline so it lands on its own line after earlier log text.
        Form_Main.TextBox_LOG_NEWUI.AppendText(Environment.NewLine & Format(Now, "MM/dd/yyy") & " | " & TimeOfDay.ToString("hh:mm:ss tt") & CAT_APP & "Launching Full UI")
    End Sub
    ''' <summary>
    ''' Form_Main here is the VB default instance, so these calls reach the same main form that the
    ''' mini button shows.
    ''' </summary>
    Private Sub Button_HOME_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_LAUNCH.Click
        Form_Main.LAUNCHDCSMAIN()
    End Sub
    Private Sub Button_HOME_LAUNCH_VR_ON_Click(sender As Object, e As EventArgs) Handles Button_HOME_LAUNCH_VR_ON.Click
        Form_Main.LAUNCHDCSVRON()
    End Sub
    Private Sub Button_HOME_LAUNCH_VR_OFF_Click(sender As Object, e As EventArgs) Handles Button_HOME_LAUNCH_VR_OFF.Click
        Form_Main.LAUNCHDCSVROFF()
    End Sub
    ''' <summary>
    ''' The main form's checkbox is inverted whatever this box's state is, so the two agree after a
    ''' click only if they agreed before it.
    ''' </summary>
    Private Sub CheckBox_MT_MODE_ENABLE_Click(sender As Object, e As EventArgs) Handles CheckBox_MT_MODE_ENABLE.Click
        If Form_Main.CheckBox_MT_MODE_ENABLE.Checked = True Then
            Form_Main.CheckBox_MT_MODE_ENABLE.Checked = False
        Else
            Form_Main.CheckBox_MT_MODE_ENABLE.Checked = True
        End If
    End Sub
    Private Sub Button_HOME_DEDSERV_Click(sender As Object, e As EventArgs) Handles Button_HOME_DEDSERV.Click
        Form_Main.LAUNCHDEDSERV()
    End Sub
    Private Sub Button_HOME_DEDSERV_GUI_Click(sender As Object, e As EventArgs) Handles Button_HOME_DEDSERV_GUI.Click
        Form_Main.LAUNCHWEBGUI()
    End Sub
    Private Sub Button_HOME_UPDATE_Click(sender As Object, e As EventArgs) Handles Button_HOME_UPDATE.Click
        Form_Main.LAUNCHDCSUPDATE()
    End Sub
    Private Sub Button_HOME_REPAIR_Click(sender As Object, e As EventArgs) Handles Button_HOME_REPAIR.Click
        Form_Main.LAUNCHDCSREPAIR()
    End Sub
    Private Sub Button_HOME_CLEAN_Click(sender As Object, e As EventArgs) Handles Button_HOME_CLEAN.Click
        Form_Main.LAUNCHDCSCLEAN()
    End Sub
    Private Sub Button_HOME_MODELVIEWER_Click(sender As Object, e As EventArgs) Handles Button_HOME_MODELVIEWER.Click
        Form_Main.LAUNCHDCSMODELVIEWER()
    End Sub
    ''' <summary>
    ''' Each slot button N calls the matching SLOTN_BUILD_SELECT on the main form, one to one.
    ''' </summary>
    Private Sub Button_MINI_SLOT1_Click(sender As Object, e As EventArgs) Handles Button_MINI_SLOT1.Click
        Form_Main.SLOT1_BUILD_SELECT()
    End Sub
    Private Sub Button_MINI_SLOT2_Click(sender As Object, e As EventArgs) Handles Button_MINI_SLOT2.Click
        Form_Main.SLOT2_BUILD_SELECT()
    End Sub
    Private Sub Button_MINI_SLOT3_Click(sender As Object, e As EventArgs) Handles Button_MINI_SLOT3.Click
        Form_Main.SLOT3_BUILD_SELECT()
    End Sub
    Private Sub Button_MINI_SLOT4_Click(sender As Object, e As EventArgs) Handles Button_MINI_SLOT4.Click
        Form_Main.SLOT4_BUILD_SELECT()
    End Sub
    Private Sub Button_MINI_SLOT5_Click(sender As Object, e As EventArgs) Handles Button_MINI_SLOT5.Click
        Form_Main.SLOT5_BUILD_SELECT()
    End Sub
    Private Sub Button_MINI_SLOT6_Click(sender As Object, e As EventArgs) Handles Button_MINI_SLOT6.Click
        Form_Main.SLOT6_BUILD_SELECT()
    End Sub
End Class
