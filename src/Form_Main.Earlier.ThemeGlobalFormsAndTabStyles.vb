Imports DCS_Updater_GUI_Utility.INI_Utility
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Forms
Imports System.ComponentModel
Imports System.Runtime.InteropServices '<-REQUIRED FOR INI
Imports System.Security.Cryptography
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class Form_Main
    Inherits MetroSetForm

    ''' <summary>
    ''' Sets colours, icons and tab-control styles on this form and on Form_Mini. THEME_* values and
    ''' ThemePath must already hold the chosen theme; SET_THEME_COLORS is called first so the steps
    ''' below read its values.
    ''' </summary>
    Public Sub SET_THEME_GLOBAL() 'This sub will set the style of all the screen elements only

        'SET PRIMARY COLOR SCHEME This will set the colors for the main controls.
        SET_THEME_COLORS()

        'SET THEMESTYLE MANAGER(Inherits MetroSet_UI.Forms.MetroSetForm)
        StyleManager1.SetTheme(ThemePath)
        StyleManager1.Style = THEME_STYLE_MANAGER '<- THIS HAS TO BE REPEATED FOR EVERY TAB CONTROL 

        'SET CONTROLS IN PANELS CONTROLS
        Dim NextControl As Control = Me.GetNextControl(Me, True)
        ' GetNextControl(..., True) walks every control on the form in tab order, including
        ' controls nested inside panels. It returns Nothing after the last one, which ends the
        ' loop.
        Do Until NextControl Is Nothing
            ' Contains is case-sensitive, so names holding "FLOW_PANEL_" or "PANELTEXTBOX_" do not
            ' match "Panel_" here. They are handled by their own passes below.
            If TypeOf NextControl Is Panel Then
                If NextControl.Name.Contains("Panel_") Then
                    ' SetContainer is replaced on every match, and the calls that follow take no
                    ' argument. Keep each assignment directly before the calls that use it.
                    SetContainer = NextControl
                    SET_THEME_GLOBAL_PROPERTIES() 'Use the global sub routine to set the properties
                    SET_THEME_INSTALLED_ICON() 'Set the theme installed icons if installed
                    'SET SPECIFIC CONTROLS
                    For Each B As Control In SetContainer.Controls

                        'METROSET LABELS - CATEGORY TITLE
                        If TypeOf (B) Is MetroSetLabel Then
                            ' These label colours are set after SET_THEME_GLOBAL_PROPERTIES, so
                            ' they win over any colour it gives the same labels.
                            If B.Name.Contains("LABEL_CATEGORY") Then
                                ' A fixed colour rather than a theme value, so category titles
                                ' look the same in every theme.
                                DirectCast(B, MetroSetLabel).ForeColor = Color.FromArgb(51, 86, 132) 'Match it without changing all forecolors
                                DirectCast(B, MetroSetLabel).BackColor = Color.White
                            End If

                        End If
                        'METROSET LABELS - DCS UPDATER TITLE LABEL
                        If TypeOf (B) Is MetroSetLabel Then
                            If B.Name.Contains("LABEL_TITLE") Then
                                DirectCast(B, MetroSetLabel).ForeColor = Color.FromArgb(51, 86, 132) 'Match it without changing all forecolors
                                ' Title labels get a fixed light grey back colour in every theme,
                                ' unlike category titles, which get white.
                                DirectCast(B, MetroSetLabel).BackColor = (Color.FromArgb(247, 247, 247))
                            End If
                        End If

                        'WINDOWS FORM LABEL - DCS UPDATER TITLE LABEL
                        If TypeOf (B) Is Label Then
                            If B.Name.Contains("LABEL_TITLE") Then
                                DirectCast(B, Label).ForeColor = Color.FromArgb(51, 86, 132) 'Match it without changing all forecolors
                                DirectCast(B, Label).BackColor = (Color.FromArgb(247, 247, 247)) 'THEME_INPUT_COLOR
                            End If
                        End If

                        'WINDOWS FORM LABEL - CATEGORY TITLE
                        If TypeOf (B) Is Label Then
                            If B.Name.Contains("LABEL_CATEGORY") Then
                                DirectCast(B, Label).ForeColor = Color.FromArgb(51, 86, 132) 'Match it without changing all forecolors
                                DirectCast(B, Label).BackColor = Color.White
                            End If
                        End If
                    Next
                End If
            End If
            ' Always advance from the current control. Skipping this line leaves the loop on the
            ' same control forever.
            NextControl = Me.GetNextControl(NextControl, True)
        Loop

        'SET CONTROLS IN PANELS CONTROLS OF PANELS
        NextControl = Me.GetNextControl(Me, True)
        ' Each pass restarts from the form. A panel whose name matches more than one pattern is
        ' themed by every matching pass, and the later pass runs last.
        Do Until NextControl Is Nothing
            If TypeOf NextControl Is Panel Then
                If NextControl.Name.Contains("PANELTEXTBOX_") Then
                    SetContainer = NextControl
                    SET_THEME_GLOBAL_PROPERTIES() 'Use the global sub routine to set the properties
                    'SET PANEL TEXT BOX

                    If TypeOf NextControl Is Panel Then
                        If NextControl.Name.Contains("PANELTEXTBOX_") Then
                            ' This runs after SET_THEME_GLOBAL_PROPERTIES, so this back colour
                            ' wins over the one that call sets on the container.
                            NextControl.BackColor = THEME_TEXT_COLOR
                        End If
                    End If

                End If
            End If
            NextControl = Me.GetNextControl(NextControl, True)
        Loop

        'SET FLOW PANEL
        NextControl = Me.GetNextControl(Me, True)
        Do Until NextControl Is Nothing
            ' FlowLayoutPanel derives from Panel, so flow panels pass this type check.
            If TypeOf NextControl Is Panel Then
                If NextControl.Name.Contains("FLOW_PANEL_") Then
                    NextControl.BackColor = THEME_BACKGROUND_MAIN_COLOR
                End If
            End If
            NextControl = Me.GetNextControl(NextControl, True)
        Loop

        'SET TAB CONTROL PANEL
        NextControl = Me.GetNextControl(Me, True)
        Do Until NextControl Is Nothing
            ' TabPage also derives from Panel, so any Panel-derived control whose name contains
            ' "TAB_CONTROL_" is themed here.
            If TypeOf NextControl Is Panel Then
                If NextControl.Name.Contains("TAB_CONTROL_") Then
                    NextControl.BackColor = THEME_BACKGROUND_MAIN_COLOR
                    SetContainer = NextControl
                    SET_THEME_GLOBAL_PROPERTIES() 'Use the global sub routine to set the properties
                End If
            End If
            NextControl = Me.GetNextControl(NextControl, True)
        Loop

        ' The body does not use A. It runs once per top-level control with the same result each
        ' time, and not at all if the form has no controls.
        For Each A As Control In Me.Controls
            SetContainer = Me 'SET THE CONTAINER
            Me.HeaderColor = THEME_TEXT_COLOR 'METROSET
            Me.BackgroundColor = THEME_BACKGROUND_MAIN_COLOR 'METROSET
            Me.ForeColor = THEME_TEXT_COLOR 'WINFORMS
            Me.BackColor = THEME_BACKGROUND_MAIN_COLOR 'WINFORMS
            Me.TextColor = THEME_TEXT_COLOR 'WINFORMS
            'Background Control form

            SET_THEME_GLOBAL_PROPERTIES() 'Use the global sub routine to set the properties

            Button_HOME_UPDATE.Image = THEME_UPDATE_ICON
            Button_HOME_REPAIR.Image = THEME_REPAIR_ICON
            Button_HOME_CLEAN.Image = THEME_CLEAN_ICON
            Button_HOME_DEDSERV.Image = THEME_DEDSRV_ICON
            Button_HOME_DEDSERV_GUI.Image = THEME_DEDSRV_ICON
            Button_HOME_MODELVIEWER.Image = THEME_MDLVWR_ICON

            Button_PROCESS_MDL.Image = THEME_MDLVWR_ICON
            Button_PROCESS_UPD.Image = THEME_UPDATE_ICON_PROCESS '<--Needs to be in uppercase
            Button_PROCESS_DCS_SERVER.Image = THEME_SERVER_ICON_PROCESS '<--Needs to be in uppercase
            Button_BUILD_SCANNER.Image = THEME_SCANNER_ICON
            Button_MODULE_SCANNER.Image = THEME_SCANNER_ICON

            ' A transparent hover colour keeps the flat button showing only the icon over the
            ' theme background.
            Button_SCAN_DCS_PROCESSES.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_SCAN_DCS_PROCESSES.BackColor = Color.Transparent
            Button_SCAN_DCS_PROCESSES.BackgroundImage = (THEME_REFRSH_ICON)

            Button_Network.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_Network.FlatAppearance.MouseDownBackColor = Color.Transparent
            Button_Network.BackColor = Color.Transparent
            ' A border size of 0 removes the flat-style outline, so only the status image shows.
            Button_Network.FlatAppearance.BorderSize = 0

            Button_ED_SERVER.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_ED_SERVER.FlatAppearance.MouseDownBackColor = Color.Transparent
            Button_ED_SERVER.BackColor = Color.Transparent
            Button_ED_SERVER.FlatAppearance.BorderSize = 0

            Button_ED_CDN.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_ED_CDN.FlatAppearance.MouseDownBackColor = Color.Transparent
            Button_ED_CDN.BackColor = Color.Transparent
            Button_ED_CDN.FlatAppearance.BorderSize = 0

            Button_SZS_SERVER.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_SZS_SERVER.FlatAppearance.MouseDownBackColor = Color.Transparent
            Button_SZS_SERVER.BackColor = Color.Transparent
            Button_SZS_SERVER.FlatAppearance.BorderSize = 0

            ICON_PRESET_SEL = THEME_PRESET_ICON '<--Set the current value of the preset icon
            BUILDS_SLOT_HIGHLIGHT.BackgroundImage = THEME_BUILDS_HIGLIGHT '<--Set the theme background
            MetroSetTile_PRESET_HIGHLIGHT.BackgroundImage = THEME_PRESET_HIGHLIGHT '<--Set the theme background
            ' "Local Only" and "Not Connected" share one icon. Any other value, such as an empty
            ' status, leaves the previous image in place.
            If NETWORK_STATUS = "Connected" Then
                Button_Network.BackgroundImage = THEME_NETWORK_CONNECTED
            ElseIf NETWORK_STATUS = "Local Only" Then
                Button_Network.BackgroundImage = THEME_NETWORK_NOTCONNECTED
            ElseIf NETWORK_STATUS = "Not Connected" Then
                Button_Network.BackgroundImage = THEME_NETWORK_NOTCONNECTED
            End If

            ' Only "Online" and "Offline" change the image. An offline server reuses the
            ' network-not-connected icon.
            If ED_SERVER_STATUS = "Online" Then
                Button_ED_SERVER.BackgroundImage = THEME_ED_SERVER_ONLINE
            ElseIf ED_SERVER_STATUS = "Offline" Then
                Button_ED_SERVER.BackgroundImage = THEME_NETWORK_NOTCONNECTED
            End If

            If ED_CDN_STATUS = "Online" Then
                Button_ED_CDN.BackgroundImage = THEME_ED_SERVER_ONLINE
            ElseIf ED_CDN_STATUS = "Offline" Then
                Button_ED_CDN.BackgroundImage = THEME_NETWORK_NOTCONNECTED
            End If

            If SZS_SERVER_STATUS = "Online" Then
                Button_SZS_SERVER.BackgroundImage = THEME_SZS_SERVER_ONLINE
            ElseIf SZS_SERVER_STATUS = "Offline" Then
                Button_SZS_SERVER.BackgroundImage = THEME_NETWORK_NOTCONNECTED
            End If

            Button_HOME_CLOSE.ForeColor = THEME_TEXT_COLOR 'On a small window the X buttons are a hassle to see
            Button_HOME_CLOSE.BackColor = Color.Transparent
            ' The close button's hover colour is a fixed red and does not follow
            ' THEME_BUTTON_HOVER_COLOR like the other window buttons.
            Button_HOME_CLOSE.FlatAppearance.MouseOverBackColor = Color.FromArgb(183, 40, 40)

            Button_HOME_MINIMIZE.ForeColor = THEME_TEXT_COLOR 'On a small window the X buttons are a hassle to see
            Button_HOME_MINIMIZE.BackColor = Color.Transparent
            Button_HOME_MINIMIZE.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR

            Button_HOME_MINI.ForeColor = THEME_TEXT_COLOR 'On a small window the X buttons are a hassle to see
            Button_HOME_MINI.BackColor = Color.Transparent
            Button_HOME_MINI.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            '============================
            'SET THE TABCONTROL THEME
            '============================
            'SET THEMESTYLE MANAGER(Inherits MetroSet_UI.Forms.MetroSetForm)
            MetroSetTabControl_MAIN.Style = THEME_STYLE_MANAGER '<- THIS HAS TO BE REPEATED FOR EVERY TAB CONTROL 
            'TAB CONTROL
            MetroSetTabControl_MAIN.BackgroundColor = THEME_BACKGROUND_MAIN_COLOR '
            MetroSetTabControl_MAIN.ForeColor = THEME_TEXT_COLOR '
            ' UnselectedTextColor is set too, so tabs that are not selected stay readable on the
            ' theme background.
            MetroSetTabControl_MAIN.UnselectedTextColor = THEME_TEXT_COLOR '
            'MODULES TAB CONTROL
            MetroSetTabControl_MODULES.Style = THEME_STYLE_MANAGER '<- THIS HAS TO BE REPEATED FOR EVERY TAB CONTROL 
            MetroSetTabControl_MODULES.BackgroundColor = THEME_BACKGROUND_MAIN_COLOR '
            MetroSetTabControl_MODULES.ForeColor = THEME_TEXT_COLOR '
            MetroSetTabControl_MODULES.UnselectedTextColor = THEME_TEXT_COLOR '
            'BUiLD MGMNT TAB CONTROL
            MetroSetTabControl_BUILD_MGMNT.Style = THEME_STYLE_MANAGER '<- THIS HAS TO BE REPEATED FOR EVERY TAB CONTROL 
            MetroSetTabControl_BUILD_MGMNT.BackgroundColor = THEME_BACKGROUND_MAIN_COLOR '
            MetroSetTabControl_BUILD_MGMNT.ForeColor = THEME_TEXT_COLOR '
            MetroSetTabControl_BUILD_MGMNT.UnselectedTextColor = THEME_TEXT_COLOR '

            'OPTIONS EDITOR TAB CONTROL
            MetroSetTabControl_OPTIONS_EDITOR.Style = THEME_STYLE_MANAGER '<- THIS HAS TO BE REPEATED FOR EVERY TAB CONTROL
            MetroSetTabControl_OPTIONS_EDITOR.BackgroundColor = THEME_BACKGROUND_MAIN_COLOR '
            MetroSetTabControl_OPTIONS_EDITOR.ForeColor = THEME_TEXT_COLOR '
            MetroSetTabControl_OPTIONS_EDITOR.UnselectedTextColor = THEME_TEXT_COLOR '
        Next

        'SET INDIVIDUAL CONTROL COLORS
        'SET TAB CONTROL BUTTONS IN TAB CONTROL HOME
        For Each A As Control In TAB_CONTROL_MAIN_HOME.Controls
            '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
            'TAB_CONTROL_MAIN_HOME SET THEME COLORS
            '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
            If PRESET_DF_MenuItem.Checked = True Then
                Button_PRESET_DEF.Image = THEME_PRESET_ICON
            ElseIf PRESET_VR_MenuItem.Checked = True Then
                Button_PRESET_VR.Image = THEME_PRESET_ICON
            ElseIf PRESET_01_MenuItem.Checked = True Then
                Button_PRESET_01.Image = THEME_PRESET_ICON
            ElseIf PRESET_02_MenuItem.Checked = True Then
                Button_PRESET_02.Image = THEME_PRESET_ICON
            ElseIf PRESET_03_MenuItem.Checked = True Then
                Button_PRESET_03.Image = THEME_PRESET_ICON
            ElseIf PRESET_04_MenuItem.Checked = True Then
                Button_PRESET_04.Image = THEME_PRESET_ICON
            End If
            Button_SCAN_PRESET.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_SCAN_PRESET.BackColor = Color.Transparent
            Button_SCAN_PRESET.BackgroundImage = (THEME_REFRSH_ICON)

            'SCAN BUILDS IMAGE BUTTON ON TAB_CONTROL_MAIN_HOME
            Button_SCAN_SIMBUILDS.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_SCAN_SIMBUILDS.BackColor = Color.Transparent
            Button_SCAN_SIMBUILDS.BackgroundImage = (THEME_REFRSH_ICON)

            'Logbook Refresh
            Button_LOGBOOK_REFRESH.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_LOGBOOK_REFRESH.BackColor = Color.Transparent
            Button_LOGBOOK_REFRESH.BackgroundImage = (THEME_REFRSH_ICON)

            'Modules Refresh
            Button_MODULES_REFRESH.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_MODULES_REFRESH.BackColor = Color.Transparent
            Button_MODULES_REFRESH.BackgroundImage = (THEME_REFRSH_ICON)

            'DCS Servers Refresh
            Button_DCS_SERVER_VER_REFRESH.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_DCS_SERVER_VER_REFRESH.BackColor = Color.Transparent
            Button_DCS_SERVER_VER_REFRESH.BackgroundImage = (THEME_REFRSH_ICON)

        Next
        'END SET INDIVIDUAL CONTROL COLORS

        For Each A As Control In TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls

            'Load Button Editor Options Tab
            Button_EDITOR_LOAD.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_EDITOR_LOAD.BackColor = Color.Transparent
            Button_EDITOR_LOAD.BackgroundImage = (THEME_REFRSH_ICON)

            'Save Button Editor Options Tab
            Button_EDITOR_SAVE.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_EDITOR_SAVE.BackColor = Color.Transparent
            Button_EDITOR_SAVE.BackgroundImage = (THEME_SAVE_ICON)

            'Backup Button Editor Options Tab
            Button_EDITOR_BACKUP.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_EDITOR_BACKUP.BackColor = Color.Transparent
            Button_EDITOR_BACKUP.BackgroundImage = (THEME_BACKUP_ICON)

        Next

        'Autoexec Options
        For Each A As Control In TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls
            'Save Button in the Autoexec DOFILE section
            Button_AUTOEXEC_SAVE.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_AUTOEXEC_SAVE.BackColor = Color.Transparent
            Button_AUTOEXEC_SAVE.BackgroundImage = (THEME_SAVE_ICON)

            'Backup Button in the Autoexec DOFILE section
            Button_AUTOEXEC_BACKUP.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_AUTOEXEC_BACKUP.BackColor = Color.Transparent
            Button_AUTOEXEC_BACKUP.BackgroundImage = (THEME_BACKUP_ICON)

            'Save Button in the Scripts DOFILE section
            Button_SCRIPTS_SAVE.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_SCRIPTS_SAVE.BackColor = Color.Transparent
            Button_SCRIPTS_SAVE.BackgroundImage = (THEME_SAVE_ICON)

            'Backup Button in the Scripts DOFILE section
            Button_SCRIPTS_BACKUP.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_SCRIPTS_BACKUP.BackColor = Color.Transparent
            Button_SCRIPTS_BACKUP.BackgroundImage = (THEME_BACKUP_ICON)
        Next

        'Server Editor options
        For Each A As Control In TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls

            'Refresh Button
            Button_SERVER_OPTIONS_REFRESH.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_SERVER_OPTIONS_REFRESH.BackColor = Color.Transparent
            Button_SERVER_OPTIONS_REFRESH.BackgroundImage = (THEME_REFRSH_ICON)

            'Save Button in the Server Options section
            Button_SERVER_OPTIONS_SAVE.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_SERVER_OPTIONS_SAVE.BackColor = Color.Transparent
            Button_SERVER_OPTIONS_SAVE.BackgroundImage = (THEME_SAVE_ICON)

            'Backup Button in the Server Options section
            Button_SERVER_OPTIONS_BACKUP.FlatAppearance.MouseOverBackColor = Color.Transparent
            Button_SERVER_OPTIONS_BACKUP.BackColor = Color.Transparent
            Button_SERVER_OPTIONS_BACKUP.BackgroundImage = (THEME_BACKUP_ICON)
        Next

        'SET Forms THEME
        'SET Mini Window Controls in panels CONTROLS
        For Each A As Control In Form_Mini.Controls
            ' Form_Mini becomes the container for SET_THEME_GLOBAL_PROPERTIES. The loop body is
            ' skipped if Form_Mini has no controls.
            SetContainer = Form_Mini 'SET THE CONTAINER
            Form_Mini.HeaderColor = THEME_TEXT_COLOR 'METROSET
            Form_Mini.BackgroundColor = THEME_BACKGROUND_MAIN_COLOR 'METROSET
            Form_Mini.ForeColor = THEME_TEXT_COLOR 'WINFORMS
            Form_Mini.BackColor = THEME_BACKGROUND_MAIN_COLOR 'WINFORMS
            Form_Mini.TextColor = THEME_TEXT_COLOR 'WINFORMS
            'Background Control form
            SET_THEME_GLOBAL_PROPERTIES() 'Use the global sub routine to set the properties
            Button_HOME_UPDATE.Image = THEME_UPDATE_ICON
            Button_HOME_REPAIR.Image = THEME_REPAIR_ICON
            Button_HOME_CLEAN.Image = THEME_CLEAN_ICON
            Button_HOME_DEDSERV.Image = THEME_DEDSRV_ICON
            Button_HOME_DEDSERV_GUI.Image = THEME_DEDSRV_ICON
            Button_HOME_MODELVIEWER.Image = THEME_MDLVWR_ICON
            ICON_PRESET_SEL = THEME_PRESET_ICON '<--Set the current value of the preset icon
            BUILDS_SLOT_HIGHLIGHT.BackgroundImage = THEME_BUILDS_HIGLIGHT '<--Set the theme background
            MetroSetTile_PRESET_HIGHLIGHT.BackgroundImage = THEME_PRESET_HIGHLIGHT '<--Set the theme background
            Button_HOME_CLOSE.ForeColor = THEME_TEXT_COLOR 'On a small window the X buttons are a hassle to see
            Button_HOME_CLOSE.BackColor = Color.Transparent
            Button_HOME_CLOSE.FlatAppearance.MouseOverBackColor = Color.FromArgb(183, 40, 40)
            Button_HOME_MINIMIZE.ForeColor = THEME_TEXT_COLOR 'On a small window the X buttons are a hassle to see
            Button_HOME_MINIMIZE.BackColor = Color.Transparent
            Button_HOME_MINIMIZE.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            Button_HOME_MINI.ForeColor = THEME_TEXT_COLOR 'On a small window the X buttons are a hassle to see
            Button_HOME_MINI.BackColor = Color.Transparent
            Button_HOME_MINI.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
        Next
        'END SET THEME FOR FORMS

    End Sub 'SET THEME FORMS(TABS)

End Class
