' Logs tab changes in the module browser and preset editor, and applies the settings-page switches
' to the rest of the UI. Each tab handler compares SelectedTab against known pages and appends one
' entry to HOME_LOG_TEXTBOX. Every entry is built from the shared CUR_DATE, TIME and CAT_USR
' prefixes. The switch handlers hide or show that log, change the tab style on this form and on
' FORM_MINI, restyle top-level buttons from the THEME_ colour fields, and copy two switch states
' onto tray menu check marks. The log switch acts only when the shared APP_STARTUP flag equals
' "False".
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports MetroSet_UI.Child
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Declared without an As clause, so these fields are Object; the button switch handler assigns
    ''' them to Color properties, and the conversion happens at run time.
    ''' </summary>
    Public THEME_BACKGROUND_MAIN_COLOR
    Private THEME_BUTTON_MAIN_COLOR
    Private THEME_BUTTON_HOVER_COLOR

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls;
    ''' TAB_CONTROL_MODULES.SelectedIndexChanged drives the first handler.
    ''' </summary>
    Friend WithEvents TAB_CONTROL_MAIN As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents TAB_CONTROL_MODULES As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents TAB_CONTROL_MODULE_PROPELLERS As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_MODULE_HELICOPTERS As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_MODULE_CAMPAIGNS As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_MODULE_THEATERS As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_MODULE_TECHNOLOGIES As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_MODULE_ASSETPACKS As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_MODULE_UNLICENSED As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_MODULE_JETS As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_MODULE_UNSUPPORTED As MetroSet_UI.Child.MetroSetSetTabPage

    ''' <summary>
    ''' The checks are separate Ifs, not ElseIf, so every one runs, but SelectedTab is a single
    ''' page, so at most one matches; if SelectedTab is Nothing, none match and nothing is logged.
    ''' </summary>
    Private Sub TABCONTROL_MODULES_SelectedIndexChanged(Sender As Object, e As EventArgs) Handles TAB_CONTROL_MODULES.SelectedIndexChanged
        'Meat and Potatoes ---------------------------------------------------------------------------------------------------------------------------------------------------------------------------

        If TAB_CONTROL_MODULES.SelectedTab Is TAB_CONTROL_MODULE_HOME Then

            ' Only the home tab does more than log: MODULE_CHART_THEME is called each time that
            ' tab is selected again.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Modules Home Tab Selected")
            MODULE_CHART_THEME()

        End If

        If TAB_CONTROL_MODULES.SelectedTab Is TAB_CONTROL_MODULE_JETS Then

            ' Entries start with Environment.NewLine rather than ending with it, so each one
            ' begins on a fresh line and the box never ends in a blank line.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Jet Aircraft Modules Tab Selected")

        End If

        If TAB_CONTROL_MODULES.SelectedTab Is TAB_CONTROL_MODULE_PROPELLERS Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Propeller Aircraft Modules Tab Selected")

        End If

        If TAB_CONTROL_MODULES.SelectedTab Is TAB_CONTROL_MODULE_HELICOPTERS Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Rotary Wing Aircraft Modules Tab Selected")

        End If

        If TAB_CONTROL_MODULES.SelectedTab Is TAB_CONTROL_MODULE_CAMPAIGNS Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Campaign Modules Tab Selected")


        End If

        If TAB_CONTROL_MODULES.SelectedTab Is TAB_CONTROL_MODULE_THEATERS Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Theater Modules Tab Selected")

        End If

        If TAB_CONTROL_MODULES.SelectedTab Is TAB_CONTROL_MODULE_ASSETPACKS Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Asset Pack Modules Tab Selected")

        End If

        If TAB_CONTROL_MODULES.SelectedTab Is TAB_CONTROL_MODULE_TECHNOLOGIES Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Tech./GPS Modules Tab Selected")

        End If

        ' A page with no matching check here is selected silently, so a new module tab needs its
        ' own If to appear in the log.
        If TAB_CONTROL_MODULES.SelectedTab Is TAB_CONTROL_MODULE_UTILITES Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Utility Modules Tab Selected")

        End If

        If TAB_CONTROL_MODULES.SelectedTab Is TAB_CONTROL_MODULE_UNLICENSED Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Unlicensed Modules Tab Selected")

        End If

        If TAB_CONTROL_MODULES.SelectedTab Is TAB_CONTROL_MODULE_UNSUPPORTED Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Discontinued Modules Tab Selected")

        End If

    End Sub

    ''' <summary>
    ''' Uses the same one-If-per-page pattern as the modules handler, with "Preset Editor" entries;
    ''' at most one page matches a given selection.
    ''' </summary>
    Private Sub TABCONTROL_OPTIONS_EDITOR_SelectedIndexChanged(Sender As Object, e As EventArgs) Handles TAB_CONTROL_OPTIONS_EDITOR.SelectedIndexChanged

        If TAB_CONTROL_OPTIONS_EDITOR.SelectedTab Is TAB_CONTROL_OPTIONS_HOME Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Preset Editor Home Tab Selected")

        End If

        If TAB_CONTROL_OPTIONS_EDITOR.SelectedTab Is TAB_CONTROL_OPTIONS_RENDERING Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Preset Editor Rendering Tab Selected")

        End If

        If TAB_CONTROL_OPTIONS_EDITOR.SelectedTab Is TAB_CONTROL_OPTIONS_SHADERS Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Preset Editor Shaders / Lighting Tab Selected")

        End If

        If TAB_CONTROL_OPTIONS_EDITOR.SelectedTab Is TAB_CONTROL_OPTIONS_TERRAIN Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Preset Editor Terrain / Scenery Tab Selected")

        End If

        If TAB_CONTROL_OPTIONS_EDITOR.SelectedTab Is TAB_CONTROL_OPTIONS_VR Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Preset Editor Virtual Reality Tab Selected")

        End If

        If TAB_CONTROL_OPTIONS_EDITOR.SelectedTab Is TAB_CONTROL_OPTIONS_VIEWS Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Preset Editor Cameras / Views Tab Selected")

        End If

        If TAB_CONTROL_OPTIONS_EDITOR.SelectedTab Is TAB_CONTROL_OPTIONS_DIFFICULTY Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Preset Editor Difficulty Tab Selected")

        End If

        If TAB_CONTROL_OPTIONS_EDITOR.SelectedTab Is TAB_CONTROL_OPTIONS_SOUND Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Preset Editor Audio Tab Selected")

        End If

        If TAB_CONTROL_OPTIONS_EDITOR.SelectedTab Is TAB_CONTROL_OPTIONS_MISC Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Preset Editor Miscellaneous Tab Selected")

        End If

    End Sub

    ''' <summary>
    ''' The switch is also set while settings load at startup; comparing APP_STARTUP to "False"
    ''' keeps that load from hiding the log or writing entries. Any other string, including a
    ''' different case, skips both branches.
    ''' </summary>
    Private Sub SETTINGS_HIDE_LOG_SwitchChanged(Sender As Object) Handles SETTINGS_HIDE_LOG.SwitchedChanged

        If APP_STARTUP = "False" Then
            If SETTINGS_HIDE_LOG.Switched = True Then
                HOME_LOG_TEXTBOX.Visible = False
                ' Text is still appended while the box is hidden, so the log keeps its full
                ' history and shows it again when the switch is turned off.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Log display hidden.")
            ElseIf SETTINGS_HIDE_LOG.Switched = False Then
                HOME_LOG_TEXTBOX.Visible = True
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Log display visible.")
            End If
        Else

            'Dont do anything if the changed was at application startup.

        End If

    End Sub

    ''' <summary>
    ''' On selects Style1 and off selects Style2 for the same nine tab controls. A tab control added
    ''' to the UI has to be listed in both branches, or it keeps whichever style it had.
    ''' </summary>
    Private Sub SETTINGS_TAB_STYLE_SWITCH_SwitchedChanged(sender As Object) Handles SETTINGS_TAB_STYLE_SWITCH.SwitchedChanged

        If SETTINGS_TAB_STYLE_SWITCH.Switched = True Then
            'Broke Theme
            TAB_CONTROL_MAIN.TabStyle = MetroSet_UI.Enums.TabStyle.Style1
            ' The first eight controls belong to this form; they are set one after another with no
            ' ordering dependency between them.
            TAB_CONTROL_MODULES.TabStyle = MetroSet_UI.Enums.TabStyle.Style1
            TAB_CONTROL_BUILD_MGMNT.TabStyle = MetroSet_UI.Enums.TabStyle.Style1
            TAB_CONTROL_OPTIONS_EDITOR.TabStyle = MetroSet_UI.Enums.TabStyle.Style1

            ' The controls in this group are set exactly like those above.
            TAB_CONTROL_BUILDS.TabStyle = MetroSet_UI.Enums.TabStyle.Style1
            TAB_CONTROL_INFORMATION.TabStyle = MetroSet_UI.Enums.TabStyle.Style1
            TAB_CONTROL_VERSIONS_SERVERS.TabStyle = MetroSet_UI.Enums.TabStyle.Style1
            TAB_CONTROL_LAUNCHERS.TabStyle = MetroSet_UI.Enums.TabStyle.Style1

            'Form Minimize
            FORM_MINI.MINI_TABCONTROL_BUILDS.TabStyle = MetroSet_UI.Enums.TabStyle.Style1

        Else
            'Original Theme
            TAB_CONTROL_MAIN.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
            ' This branch mirrors the Style1 list control for control, so the two lists must stay
            ' in step.
            TAB_CONTROL_MODULES.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
            TAB_CONTROL_BUILD_MGMNT.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
            TAB_CONTROL_OPTIONS_EDITOR.TabStyle = MetroSet_UI.Enums.TabStyle.Style2

            TAB_CONTROL_BUILDS.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
            TAB_CONTROL_INFORMATION.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
            TAB_CONTROL_VERSIONS_SERVERS.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
            TAB_CONTROL_LAUNCHERS.TabStyle = MetroSet_UI.Enums.TabStyle.Style2

            'Form Minimize
            FORM_MINI.MINI_TABCONTROL_BUILDS.TabStyle = MetroSet_UI.Enums.TabStyle.Style2


        End If

    End Sub

    ''' <summary>
    ''' Only direct children in Me.Controls are visited, so buttons inside tab pages, panels or
    ''' other containers are not restyled. Both branches set the same colours; the only difference
    ''' is FlatStyle, Popup when on and Flat when off.
    ''' </summary>
    Private Sub MetrosetSwitch_TEST_SwitchedChanged(Sender As Object) Handles MetroSetSwitch_TEST_BUTTONS.SwitchedChanged

        If MetroSetSwitch_TEST_BUTTONS.Switched = True Then

            Dim CTNER As Control

            ' Non-button controls are skipped by the TypeOf check, so the loop is safe over a
            ' mixed collection.
            For Each CTNER In Me.Controls

                If TypeOf CTNER Is Button Then

                    ' The assignment converts the loop's Control to Button implicitly; the TypeOf
                    ' check above guarantees the conversion succeeds.
                    Dim EnableButton1 As Button = CTNER
                    EnableButton1.FlatStyle = FlatStyle.Popup
                    DirectCast(CTNER, Button).ForeColor = THEME_BUTTON_TEXT_COLOR
                    DirectCast(CTNER, Button).BackColor = THEME_BUTTON_MAIN_COLOR
                    DirectCast(CTNER, Button).FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
                    DirectCast(CTNER, Button).FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
                    ' Pressing the button shows the form's main background colour, so the press
                    ' looks like a hole in the button.
                    DirectCast(CTNER, Button).FlatAppearance.MouseDownBackColor = THEME_BACKGROUND_MAIN_COLOR


                End If

            Next

        ElseIf MetroSetSwitch_TEST_BUTTONS.Switched = False Then

            ' A separate loop variable is used, but this loop visits the same top-level controls
            ' as the on branch.
            Dim BTN_THEME_DISABLE As Control

            For Each BTN_THEME_DISABLE In Me.Controls

                If TypeOf BTN_THEME_DISABLE Is Button Then

                    Dim DisableButton As Button = BTN_THEME_DISABLE
                    ' Flat is the only setting that differs from the on branch, so switching back
                    ' and forth changes only how the button's border is drawn.
                    DisableButton.FlatStyle = FlatStyle.Flat
                    CType(BTN_THEME_DISABLE, Button).ForeColor = THEME_BUTTON_TEXT_COLOR
                    CType(BTN_THEME_DISABLE, Button).BackColor = THEME_BUTTON_MAIN_COLOR
                    CType(BTN_THEME_DISABLE, Button).FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
                    CType(BTN_THEME_DISABLE, Button).FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
                    CType(BTN_THEME_DISABLE, Button).FlatAppearance.MouseDownBackColor = THEME_BACKGROUND_MAIN_COLOR

                End If

            Next

        End If

    End Sub

    ''' <summary>
    ''' Copies the switch state onto the tray menu item's check mark, so the two always agree after
    ''' the switch changes. Each change writes Checked, including changes made by code during
    ''' settings load.
    ''' </summary>
    Private Sub SETTINGS_MIN_TO_TRAY_SWITCH_SwitchedChanged(sender As Object) Handles SETTINGS_MIN_TO_TRAY_SWITCH.SwitchedChanged

        If SETTINGS_MIN_TO_TRAY_SWITCH.Switched = True Then

            SYSTEM_TRAY_APP_TRAYONLY.Checked = True

        Else

            SYSTEM_TRAY_APP_TRAYONLY.Checked = False

        End If

    End Sub

    ''' <summary>
    ''' Follows the same mirroring as the tray-only switch, this time for the notification menu
    ''' item's check mark.
    ''' </summary>
    Private Sub SETTINGS_NOTIFICATIONS_SWITCH_SwitchedChanged(sender As Object) Handles SETTINGS_NOTIFICATIONS_SWITCH.SwitchedChanged

        If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then

            SYSTEM_TRAY_APP_NOTIFICATION.Checked = True

        Else

            SYSTEM_TRAY_APP_NOTIFICATION.Checked = False

        End If

    End Sub


End Class
