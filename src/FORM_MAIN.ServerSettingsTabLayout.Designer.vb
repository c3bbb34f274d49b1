Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart83()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_SERV_TAIL_SWITCH)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_SERV_PURETX_SWITCH)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_DEDSERV_STD_SWITCH)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_ALLOW_SCRSHOT)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_ALLOW_BORT)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_ALLOW_LIVERY)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_ALLOW_OWNSHIP_EXPORT)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_ALLOW_OBJECT_EXPORT)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_ALLOW_SENSOR_EXPORT)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_ALLOW_DYN_RADIO)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_ALLOW_TRIAL)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_ALLOW_POOL)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_REQ_PURE_SCRIPTS)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_REQ_PURE_TEXTURES)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_REQ_PURE_MODELS)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_REQ_PURE_CLIENTS)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_MISSION_SHUFFLE)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_MISSION_LOOP)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_PAUSE_CLIENTS)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_PAUSE_LOAD)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_VOICE_ENABLED)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_PUBLIC)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_SERVER_NAME)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_SERVER_DESCRIPTION)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_SERVER_PASSWORD)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_SERVER_PORT)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_RESUME_MODE)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_MAX_PING)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_MAX_PLAYERS)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(SERVER_SETTINGS_WRITE_FOLDER)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Font = Nothing
        TAB_CONTROL_MAIN_SERVER_SETTINGS.ImageIndex = 0
        TAB_CONTROL_MAIN_SERVER_SETTINGS.ImageKey = Nothing
        TAB_CONTROL_MAIN_SERVER_SETTINGS.IsDerivedStyle = True
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Location = New System.Drawing.Point(4, 42)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Name = "TAB_CONTROL_MAIN_SERVER_SETTINGS"
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Size = New System.Drawing.Size(1234, 666)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Style = MetroSet_UI.Enums.Style.Light
        TAB_CONTROL_MAIN_SERVER_SETTINGS.StyleManager = STYLE_MANAGER_MAIN
        TAB_CONTROL_MAIN_SERVER_SETTINGS.TabIndex = 4
        TAB_CONTROL_MAIN_SERVER_SETTINGS.Text = "Server Settings"
        TAB_CONTROL_MAIN_SERVER_SETTINGS.ThemeAuthor = "Narwin"
        TAB_CONTROL_MAIN_SERVER_SETTINGS.ThemeName = "MetroLight"
        TAB_CONTROL_MAIN_SERVER_SETTINGS.ToolTipText = Nothing
        '
        'SERVER_SETTINGS_SAVE_STATS
        '
        SERVER_SETTINGS_SAVE_STATS.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_SAVE_STATS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_SAVE_STATS.Location = New System.Drawing.Point(1000, 55)
        SERVER_SETTINGS_SAVE_STATS.Name = "SERVER_SETTINGS_SAVE_STATS"
        SERVER_SETTINGS_SAVE_STATS.Size = New System.Drawing.Size(200, 130)
        SERVER_SETTINGS_SAVE_STATS.TabIndex = 9970
        SERVER_SETTINGS_SAVE_STATS.Text = "Preset Saving Stats:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Updated:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Skipped:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Failed:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Saved Success:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Saved Failed:"
        SERVER_SETTINGS_SAVE_STATS.Visible = False
        '
        'SERVER_SETTINGS_LOAD_STATS
        '
        SERVER_SETTINGS_LOAD_STATS.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_LOAD_STATS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_LOAD_STATS.Location = New System.Drawing.Point(794, 55)
        SERVER_SETTINGS_LOAD_STATS.Name = "SERVER_SETTINGS_LOAD_STATS"
        SERVER_SETTINGS_LOAD_STATS.Size = New System.Drawing.Size(200, 130)
        SERVER_SETTINGS_LOAD_STATS.TabIndex = 9969
        SERVER_SETTINGS_LOAD_STATS.Text = "Preset Loading Stats:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Scanned:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Skipped:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Failed:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Loaded Success:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Loaded Failed:"
        '
        'SERVER_SETTINGS_IMPORT_TEXTBOX
        '
        SERVER_SETTINGS_IMPORT_TEXTBOX.Location = New System.Drawing.Point(1191, 568)
        SERVER_SETTINGS_IMPORT_TEXTBOX.Multiline = True
        SERVER_SETTINGS_IMPORT_TEXTBOX.Name = "SERVER_SETTINGS_IMPORT_TEXTBOX"
        SERVER_SETTINGS_IMPORT_TEXTBOX.Size = New System.Drawing.Size(36, 20)
        SERVER_SETTINGS_IMPORT_TEXTBOX.TabIndex = 9968
        SERVER_SETTINGS_IMPORT_TEXTBOX.Visible = False
        '
        'SERVER_SETTINGS_PRESET_CONTROL
        '
        SERVER_SETTINGS_PRESET_CONTROL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        SERVER_SETTINGS_PRESET_CONTROL.Cursor = System.Windows.Forms.Cursors.Hand
        SERVER_SETTINGS_PRESET_CONTROL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SERVER_SETTINGS_PRESET_CONTROL.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        SERVER_SETTINGS_PRESET_CONTROL.ForeColor = System.Drawing.Color.Black
        SERVER_SETTINGS_PRESET_CONTROL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        SERVER_SETTINGS_PRESET_CONTROL.Location = New System.Drawing.Point(5, 5)
        SERVER_SETTINGS_PRESET_CONTROL.Name = "SERVER_SETTINGS_PRESET_CONTROL"
        SERVER_SETTINGS_PRESET_CONTROL.Size = New System.Drawing.Size(315, 24)
        SERVER_SETTINGS_PRESET_CONTROL.TabIndex = 9967
        SERVER_SETTINGS_PRESET_CONTROL.Text = "SERVER SETTINGS / PRESETS MANAGEMENT MENU"
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_PRESET_CONTROL, "Server Settings / Presets Management Menu ")
        SERVER_SETTINGS_PRESET_CONTROL.UseVisualStyleBackColor = True
        '
        'SERVER_SETTINGS_MODES
        '
        SERVER_SETTINGS_MODES.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_MODES.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        SERVER_SETTINGS_MODES.Location = New System.Drawing.Point(0, 270)
        SERVER_SETTINGS_MODES.Name = "SERVER_SETTINGS_MODES"
        SERVER_SETTINGS_MODES.Size = New System.Drawing.Size(292, 18)
        SERVER_SETTINGS_MODES.TabIndex = 9965
        SERVER_SETTINGS_MODES.Text = "Server Modes / Launch Options"
        '
        'SERVER_SETTINGS_ADDITIONAL_OPTIONS
        '
        SERVER_SETTINGS_ADDITIONAL_OPTIONS.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_ADDITIONAL_OPTIONS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        SERVER_SETTINGS_ADDITIONAL_OPTIONS.Location = New System.Drawing.Point(0, 380)
        SERVER_SETTINGS_ADDITIONAL_OPTIONS.Name = "SERVER_SETTINGS_ADDITIONAL_OPTIONS"
        SERVER_SETTINGS_ADDITIONAL_OPTIONS.Size = New System.Drawing.Size(292, 18)
        SERVER_SETTINGS_ADDITIONAL_OPTIONS.TabIndex = 9964
        SERVER_SETTINGS_ADDITIONAL_OPTIONS.Text = "Server Addtional Options / Settings"
        '
        'SERVER_SETTINGS_SERVER_INFORMATION
        '
        SERVER_SETTINGS_SERVER_INFORMATION.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_SERVER_INFORMATION.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        SERVER_SETTINGS_SERVER_INFORMATION.Location = New System.Drawing.Point(0, 35)
        SERVER_SETTINGS_SERVER_INFORMATION.Name = "SERVER_SETTINGS_SERVER_INFORMATION"
        SERVER_SETTINGS_SERVER_INFORMATION.Size = New System.Drawing.Size(292, 18)
        SERVER_SETTINGS_SERVER_INFORMATION.TabIndex = 9963
        SERVER_SETTINGS_SERVER_INFORMATION.Text = "Server Information"
        '
        'SERVER_SETTINGS_WEBGUI
        '
        SERVER_SETTINGS_WEBGUI.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_WEBGUI.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_WEBGUI.Location = New System.Drawing.Point(465, 290)
        SERVER_SETTINGS_WEBGUI.Name = "SERVER_SETTINGS_WEBGUI"
        SERVER_SETTINGS_WEBGUI.Size = New System.Drawing.Size(267, 22)
        SERVER_SETTINGS_WEBGUI.TabIndex = 9961
        SERVER_SETTINGS_WEBGUI.Text = "WebGUI Server Mode (Default is Off)"
        '
        'SERVER_SETTINGS_VR_RENDERING
        '
        SERVER_SETTINGS_VR_RENDERING.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_VR_RENDERING.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_VR_RENDERING.Location = New System.Drawing.Point(20, 340)
        SERVER_SETTINGS_VR_RENDERING.Name = "SERVER_SETTINGS_VR_RENDERING"
        SERVER_SETTINGS_VR_RENDERING.Size = New System.Drawing.Size(267, 22)
        SERVER_SETTINGS_VR_RENDERING.TabIndex = 9960
        SERVER_SETTINGS_VR_RENDERING.Text = "VR Rendering (Default is On)"
        '
        'SERVER_SETTINGS_3D_RENDER
        '
        SERVER_SETTINGS_3D_RENDER.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_3D_RENDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_3D_RENDER.Location = New System.Drawing.Point(20, 315)
        SERVER_SETTINGS_3D_RENDER.Name = "SERVER_SETTINGS_3D_RENDER"
        SERVER_SETTINGS_3D_RENDER.Size = New System.Drawing.Size(267, 22)
        SERVER_SETTINGS_3D_RENDER.TabIndex = 9959
        SERVER_SETTINGS_3D_RENDER.Text = "3D Rendering (Default is On)"
        '
        'SERVER_SETTINGS_STANDARD_MODE
        '
        SERVER_SETTINGS_STANDARD_MODE.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_STANDARD_MODE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_STANDARD_MODE.Location = New System.Drawing.Point(20, 290)
        SERVER_SETTINGS_STANDARD_MODE.Name = "SERVER_SETTINGS_STANDARD_MODE"
        SERVER_SETTINGS_STANDARD_MODE.Size = New System.Drawing.Size(267, 22)
        SERVER_SETTINGS_STANDARD_MODE.TabIndex = 9958
        SERVER_SETTINGS_STANDARD_MODE.Text = "Standard Server Mode (Default is On)"
        '
        'SERVER_SETTINGS_PLY_TAKEOFF
        '
        SERVER_SETTINGS_PLY_TAKEOFF.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_PLY_TAKEOFF.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_PLY_TAKEOFF.Location = New System.Drawing.Point(820, 525)
        SERVER_SETTINGS_PLY_TAKEOFF.Name = "SERVER_SETTINGS_PLY_TAKEOFF"
        SERVER_SETTINGS_PLY_TAKEOFF.Size = New System.Drawing.Size(195, 22)
        SERVER_SETTINGS_PLY_TAKEOFF.TabIndex = 9931
        SERVER_SETTINGS_PLY_TAKEOFF.Text = "Event: Player Take Off"
        '
        'SERVER_SETTINGS_PLY_CRASH
        '
        SERVER_SETTINGS_PLY_CRASH.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_PLY_CRASH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_PLY_CRASH.Location = New System.Drawing.Point(820, 500)
        SERVER_SETTINGS_PLY_CRASH.Name = "SERVER_SETTINGS_PLY_CRASH"
        SERVER_SETTINGS_PLY_CRASH.Size = New System.Drawing.Size(195, 22)
        SERVER_SETTINGS_PLY_CRASH.TabIndex = 9930
        SERVER_SETTINGS_PLY_CRASH.Text = "Event: Player Crash"
        '
        'SERVER_SETTINGS_PLY_KILL
        '
        SERVER_SETTINGS_PLY_KILL.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_PLY_KILL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_PLY_KILL.Location = New System.Drawing.Point(820, 475)
        SERVER_SETTINGS_PLY_KILL.Name = "SERVER_SETTINGS_PLY_KILL"
        SERVER_SETTINGS_PLY_KILL.Size = New System.Drawing.Size(195, 22)
        SERVER_SETTINGS_PLY_KILL.TabIndex = 9929
        SERVER_SETTINGS_PLY_KILL.Text = "Event: Player Kill"
        '
        'SERVER_SETTINGS_EVENT_PLY_EJECT
        '
        SERVER_SETTINGS_EVENT_PLY_EJECT.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_EVENT_PLY_EJECT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_EVENT_PLY_EJECT.Location = New System.Drawing.Point(820, 450)
        SERVER_SETTINGS_EVENT_PLY_EJECT.Name = "SERVER_SETTINGS_EVENT_PLY_EJECT"
        SERVER_SETTINGS_EVENT_PLY_EJECT.Size = New System.Drawing.Size(195, 22)
        SERVER_SETTINGS_EVENT_PLY_EJECT.TabIndex = 9928
        SERVER_SETTINGS_EVENT_PLY_EJECT.Text = "Event: Player Eject"
        '
        'SERVER_SETTINGS_EVENT_PLY_ROLE
        '
        SERVER_SETTINGS_EVENT_PLY_ROLE.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_EVENT_PLY_ROLE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_EVENT_PLY_ROLE.Location = New System.Drawing.Point(820, 425)
        SERVER_SETTINGS_EVENT_PLY_ROLE.Name = "SERVER_SETTINGS_EVENT_PLY_ROLE"
        SERVER_SETTINGS_EVENT_PLY_ROLE.Size = New System.Drawing.Size(195, 22)
        SERVER_SETTINGS_EVENT_PLY_ROLE.TabIndex = 9927
        SERVER_SETTINGS_EVENT_PLY_ROLE.Text = "Event: Player Role"
        '
        'SERVER_SETTINGS_EVENT_PLY_CONNECT
        '
        SERVER_SETTINGS_EVENT_PLY_CONNECT.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_EVENT_PLY_CONNECT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_EVENT_PLY_CONNECT.Location = New System.Drawing.Point(820, 400)
        SERVER_SETTINGS_EVENT_PLY_CONNECT.Name = "SERVER_SETTINGS_EVENT_PLY_CONNECT"
        SERVER_SETTINGS_EVENT_PLY_CONNECT.Size = New System.Drawing.Size(195, 22)
        SERVER_SETTINGS_EVENT_PLY_CONNECT.TabIndex = 9926
        SERVER_SETTINGS_EVENT_PLY_CONNECT.Text = "Event: Player Connect"
        '
        'SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX
        '
        SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Location = New System.Drawing.Point(1191, 643)
        SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Multiline = True
        SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Name = "SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX"
        SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Size = New System.Drawing.Size(36, 20)
        SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.TabIndex = 9925
        SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Visible = False
        '
        'PANELTEXTBOX_SERVER_PORT
        '
        PANELTEXTBOX_SERVER_PORT.Controls.Add(SERVER_SETTINGS_SERVER_PORT_TEXTBOX)
        PANELTEXTBOX_SERVER_PORT.Location = New System.Drawing.Point(146, 205)
        PANELTEXTBOX_SERVER_PORT.Name = "PANELTEXTBOX_SERVER_PORT"
        PANELTEXTBOX_SERVER_PORT.Padding = New System.Windows.Forms.Padding(1)
        PANELTEXTBOX_SERVER_PORT.Size = New System.Drawing.Size(184, 22)
        PANELTEXTBOX_SERVER_PORT.TabIndex = 9921
        '
        'SERVER_SETTINGS_SERVER_PORT_TEXTBOX
        '
        SERVER_SETTINGS_SERVER_PORT_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Dock = System.Windows.Forms.DockStyle.Fill
        SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        SERVER_SETTINGS_SERVER_PORT_TEXTBOX.MaxLength = 5
        SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Name = "SERVER_SETTINGS_SERVER_PORT_TEXTBOX"
        SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Size = New System.Drawing.Size(182, 18)
        SERVER_SETTINGS_SERVER_PORT_TEXTBOX.TabIndex = 4907
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERVER_PORT_TEXTBOX, "Sets Server Port")
        '
        'PANELTEXTBOX_SERVER_PASSWORD
        '
        PANELTEXTBOX_SERVER_PASSWORD.Controls.Add(SERVER_SETTINGS_SERVER_PASS_TEXTBOX)
        PANELTEXTBOX_SERVER_PASSWORD.Location = New System.Drawing.Point(146, 180)
        PANELTEXTBOX_SERVER_PASSWORD.Name = "PANELTEXTBOX_SERVER_PASSWORD"
        PANELTEXTBOX_SERVER_PASSWORD.Padding = New System.Windows.Forms.Padding(1)
        PANELTEXTBOX_SERVER_PASSWORD.Size = New System.Drawing.Size(184, 22)
        PANELTEXTBOX_SERVER_PASSWORD.TabIndex = 9920
        '
        'SERVER_SETTINGS_SERVER_PASS_TEXTBOX
        '
        SERVER_SETTINGS_SERVER_PASS_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Dock = System.Windows.Forms.DockStyle.Fill
        SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        SERVER_SETTINGS_SERVER_PASS_TEXTBOX.MaxLength = 50
        SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Name = "SERVER_SETTINGS_SERVER_PASS_TEXTBOX"
        SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Size = New System.Drawing.Size(182, 18)
        SERVER_SETTINGS_SERVER_PASS_TEXTBOX.TabIndex = 4905
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERVER_PASS_TEXTBOX, "Sets Server Password")
        '
        'PANELTEXTBOX_SERVER_DESC
        '
        PANELTEXTBOX_SERVER_DESC.Controls.Add(SERVER_SETTINGS_SERVER_DESC_TEXTBOX)
        PANELTEXTBOX_SERVER_DESC.Location = New System.Drawing.Point(146, 80)
        PANELTEXTBOX_SERVER_DESC.Name = "PANELTEXTBOX_SERVER_DESC"
        PANELTEXTBOX_SERVER_DESC.Padding = New System.Windows.Forms.Padding(1)
        PANELTEXTBOX_SERVER_DESC.Size = New System.Drawing.Size(375, 96)
        PANELTEXTBOX_SERVER_DESC.TabIndex = 9919
        '
        'SERVER_SETTINGS_SERVER_DESC_TEXTBOX
        '
        SERVER_SETTINGS_SERVER_DESC_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        SERVER_SETTINGS_SERVER_DESC_TEXTBOX.MaxLength = 250
        SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Multiline = True
        SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Name = "SERVER_SETTINGS_SERVER_DESC_TEXTBOX"
        SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Size = New System.Drawing.Size(373, 92)
        SERVER_SETTINGS_SERVER_DESC_TEXTBOX.TabIndex = 4904
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERVER_DESC_TEXTBOX, "Sets Server Description")
        '
        'PANELTEXTBOX_SERVER_NAME
        '
        PANELTEXTBOX_SERVER_NAME.Controls.Add(SERVER_SETTINGS_SERVER_NAME_TEXTBOX)
        PANELTEXTBOX_SERVER_NAME.Location = New System.Drawing.Point(146, 55)
        PANELTEXTBOX_SERVER_NAME.Name = "PANELTEXTBOX_SERVER_NAME"
        PANELTEXTBOX_SERVER_NAME.Padding = New System.Windows.Forms.Padding(1)
        PANELTEXTBOX_SERVER_NAME.Size = New System.Drawing.Size(375, 22)
        PANELTEXTBOX_SERVER_NAME.TabIndex = 9918
        '
        'SERVER_SETTINGS_SERVER_NAME_TEXTBOX
        '
        SERVER_SETTINGS_SERVER_NAME_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Dock = System.Windows.Forms.DockStyle.Fill
        SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        SERVER_SETTINGS_SERVER_NAME_TEXTBOX.MaxLength = 50
        SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Multiline = True
        SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Name = "SERVER_SETTINGS_SERVER_NAME_TEXTBOX"
        SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Size = New System.Drawing.Size(373, 20)
        SERVER_SETTINGS_SERVER_NAME_TEXTBOX.TabIndex = 4903
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERVER_NAME_TEXTBOX, "Sets Server Name")
        '
        'PANELTEXTBOX_SERVER_MAXPLYRS
        '
        PANELTEXTBOX_SERVER_MAXPLYRS.Controls.Add(SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX)
        PANELTEXTBOX_SERVER_MAXPLYRS.Location = New System.Drawing.Point(451, 205)
        PANELTEXTBOX_SERVER_MAXPLYRS.Name = "PANELTEXTBOX_SERVER_MAXPLYRS"
        PANELTEXTBOX_SERVER_MAXPLYRS.Padding = New System.Windows.Forms.Padding(1)
        PANELTEXTBOX_SERVER_MAXPLYRS.Size = New System.Drawing.Size(70, 22)
        PANELTEXTBOX_SERVER_MAXPLYRS.TabIndex = 9917
        '
        'SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX
        '
        SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Dock = System.Windows.Forms.DockStyle.Fill
        SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.MaxLength = 5
        SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Name = "SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX"
        SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Size = New System.Drawing.Size(68, 18)
        SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.TabIndex = 4908
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX, "Sets Server Max Players")
        '
        'PANELTEXTBOX_SERVER_MAXPING
        '
        PANELTEXTBOX_SERVER_MAXPING.Controls.Add(SERVER_SETTINGS_SERVER_PING_TEXTBOX)
        PANELTEXTBOX_SERVER_MAXPING.Location = New System.Drawing.Point(451, 180)
        PANELTEXTBOX_SERVER_MAXPING.Name = "PANELTEXTBOX_SERVER_MAXPING"
        PANELTEXTBOX_SERVER_MAXPING.Padding = New System.Windows.Forms.Padding(1)
        PANELTEXTBOX_SERVER_MAXPING.Size = New System.Drawing.Size(70, 22)
        PANELTEXTBOX_SERVER_MAXPING.TabIndex = 9916
        '
        'SERVER_SETTINGS_SERVER_PING_TEXTBOX
        '
        SERVER_SETTINGS_SERVER_PING_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        SERVER_SETTINGS_SERVER_PING_TEXTBOX.Dock = System.Windows.Forms.DockStyle.Fill
        SERVER_SETTINGS_SERVER_PING_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_SERVER_PING_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        SERVER_SETTINGS_SERVER_PING_TEXTBOX.MaxLength = 5
        SERVER_SETTINGS_SERVER_PING_TEXTBOX.Name = "SERVER_SETTINGS_SERVER_PING_TEXTBOX"
        SERVER_SETTINGS_SERVER_PING_TEXTBOX.Size = New System.Drawing.Size(68, 18)
        SERVER_SETTINGS_SERVER_PING_TEXTBOX.TabIndex = 4906
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERVER_PING_TEXTBOX, "Sets Server Max Ping")
        '
        'PANELTEXTBOX_SERVER_CUSTWRITEFOLDER
        '
        PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.Controls.Add(SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX)
        PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.Location = New System.Drawing.Point(802, 315)
        PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.Name = "PANELTEXTBOX_SERVER_CUSTWRITEFOLDER"
        PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.Padding = New System.Windows.Forms.Padding(1)
        PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.Size = New System.Drawing.Size(145, 22)
        PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.TabIndex = 9915
        '
        'SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX
        '
        SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.Dock = System.Windows.Forms.DockStyle.Fill
        SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.MaxLength = 50
        SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.Name = "SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX"
        SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.Size = New System.Drawing.Size(143, 18)
        SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.TabIndex = 4916
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX, "Custom write folder name")
        '
        'SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON
        '
        SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.ForeColor = System.Drawing.Color.Black
        SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.Location = New System.Drawing.Point(802, 290)
        SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.Name = "SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON"
        SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.Size = New System.Drawing.Size(145, 22)
        SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.TabIndex = 4914
        SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.Text = "LAUNCH WEBGUI"
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON, "Launch the Server WebGUI Interface")
        SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.UseVisualStyleBackColor = True
        '
        'SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX
        '
        SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX.Location = New System.Drawing.Point(1191, 543)
        SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX.Multiline = True
        SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX.Name = "SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX"
        SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX.Size = New System.Drawing.Size(36, 20)
        SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX.TabIndex = 1421
        SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX.Text = resources.GetString("SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX.Text")
        SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX.Visible = False
        '
        'SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH
        '
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.IsDerivedStyle = True
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Location = New System.Drawing.Point(230, 475)
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Name = "SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH"
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Size = New System.Drawing.Size(58, 22)
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.StyleManager = STYLE_MANAGER_MAIN
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Switched = False
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.TabIndex = 4919
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.ThemeAuthor = "Narwin"
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH, "Pauses the mission if there are no clients")
        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_MSNSHFL_SWITCH
        '
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.IsDerivedStyle = True
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Location = New System.Drawing.Point(230, 525)
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Name = "SERVER_SETTINGS_SERV_MSNSHFL_SWITCH"
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Size = New System.Drawing.Size(58, 22)
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.StyleManager = STYLE_MANAGER_MAIN
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Switched = False
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.TabIndex = 4920
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.ThemeAuthor = "Narwin"
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERV_MSNSHFL_SWITCH, "Shuffles the mission list")
        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX
        '
        SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX.Location = New System.Drawing.Point(1191, 618)
        SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX.Multiline = True
        SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX.Name = "SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX"
        SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX.Size = New System.Drawing.Size(36, 20)
        SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX.TabIndex = 1386
        SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX.Visible = False
        '
        'SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX
        '
        SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX.Location = New System.Drawing.Point(1191, 593)
        SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX.Multiline = True
        SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX.Name = "SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX"
        SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX.Size = New System.Drawing.Size(36, 20)
        SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX.TabIndex = 1385
        SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX.Visible = False
        '
        'SERVER_SETTINGS_RESUME_MODE_COMBOBOX
        '
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.AllowDrop = True
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.CausesValidation = False
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.FormattingEnabled = True
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.IsDerivedStyle = True
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.ItemHeight = 16
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.Items.AddRange(New Object() {"RESUME MANUAL", "RESUME ON LOAD", "RESUME WITH CLIENTS"})
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.Location = New System.Drawing.Point(146, 230)
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.Name = "SERVER_SETTINGS_RESUME_MODE_COMBOBOX"
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.Size = New System.Drawing.Size(184, 22)
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.StyleManager = STYLE_MANAGER_MAIN
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.TabIndex = 4909
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.ThemeAuthor = "Narwin"
        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_RESUME_MODE_COMBOBOX, "Sets Server Resume Mode")
        '
        'SERVER_SETTINGS_SERV_POOL_SWITCH
        '
        SERVER_SETTINGS_SERV_POOL_SWITCH.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_SERV_POOL_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        SERVER_SETTINGS_SERV_POOL_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        SERVER_SETTINGS_SERV_POOL_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_POOL_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        SERVER_SETTINGS_SERV_POOL_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        SERVER_SETTINGS_SERV_POOL_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_POOL_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_POOL_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_POOL_SWITCH.IsDerivedStyle = True
        SERVER_SETTINGS_SERV_POOL_SWITCH.Location = New System.Drawing.Point(630, 401)
        SERVER_SETTINGS_SERV_POOL_SWITCH.Name = "SERVER_SETTINGS_SERV_POOL_SWITCH"
        SERVER_SETTINGS_SERV_POOL_SWITCH.Size = New System.Drawing.Size(58, 22)
        SERVER_SETTINGS_SERV_POOL_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        SERVER_SETTINGS_SERV_POOL_SWITCH.StyleManager = STYLE_MANAGER_MAIN
        SERVER_SETTINGS_SERV_POOL_SWITCH.Switched = False
        SERVER_SETTINGS_SERV_POOL_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        SERVER_SETTINGS_SERV_POOL_SWITCH.TabIndex = 4921
        SERVER_SETTINGS_SERV_POOL_SWITCH.ThemeAuthor = "Narwin"
        SERVER_SETTINGS_SERV_POOL_SWITCH.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERV_POOL_SWITCH, "Allows the Players Pool")
        SERVER_SETTINGS_SERV_POOL_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_EVENT_CON_SWITCH
        '
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.IsDerivedStyle = True
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Location = New System.Drawing.Point(1020, 400)
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Name = "SERVER_SETTINGS_SERV_EVENT_CON_SWITCH"
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Size = New System.Drawing.Size(58, 22)
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.StyleManager = STYLE_MANAGER_MAIN
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Switched = False
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.TabIndex = 4935
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.ThemeAuthor = "Narwin"
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERV_EVENT_CON_SWITCH, "Shows Events in Chat window : Connects")
        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH
        '
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.IsDerivedStyle = True
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Location = New System.Drawing.Point(1020, 525)
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Name = "SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH"
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Size = New System.Drawing.Size(58, 22)
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.StyleManager = STYLE_MANAGER_MAIN
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Switched = False
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.TabIndex = 4940
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.ThemeAuthor = "Narwin"
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH, "Shows Events in Chat window : Take Offs")
        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH
        '
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.IsDerivedStyle = True
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Location = New System.Drawing.Point(1020, 500)
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Name = "SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH"
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Size = New System.Drawing.Size(58, 22)
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.StyleManager = STYLE_MANAGER_MAIN
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Switched = False
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.TabIndex = 4939
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.ThemeAuthor = "Narwin"
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH, "Shows Events in Chat window : Crashes")
        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH
        '
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.IsDerivedStyle = True
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Location = New System.Drawing.Point(1020, 475)
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Name = "SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH"
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Size = New System.Drawing.Size(58, 22)
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.StyleManager = STYLE_MANAGER_MAIN
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Switched = False
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.TabIndex = 4938
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.ThemeAuthor = "Narwin"
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH, "Shows Events in Chat window : Kills")
        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH
        '
        SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.BackColor = System.Drawing.Color.Transparent
        SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
End Class
