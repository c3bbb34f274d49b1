Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart52()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_PURECL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_PUREMD)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_PUREMDL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_PURESC)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_PURESCR)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_VOICE)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_VCCHAT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_LIVERY)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_LIV_CHNG)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_SCRNSHOT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_SCRSHT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_MSNLOOP)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_MISSION_LOOP)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_EXPORT_SENSORS)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_SENSOR_EXPORT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_PAUSELOAD)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_PAUSE_LOAD)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_EXPORT_OBJ)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_OBJ_EXPORT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_EXPORT_SHIP)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_OWNSHIP_EXPORT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_TAIL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_CHNG_TAIL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_PURETX)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_PURETXT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_DEDSERV_WEBGUIMODE)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_WEBGUI)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_DEDSERV_VRRENDERING)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_VRRENDER)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_DEDSERV_CUSTWRITE)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_DEDSERV_3DRENDERING)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_DEDSERV_STD)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_MODE)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_3DRENDER)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_WRITEFOLDER)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Font = Nothing
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Name = "TAB_CONTROL_MAIN_SERVER_SETTINGS"
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Size = New System.Drawing.Size(1236, 666)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.TabIndex = 4
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Text = "Server Settings"
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.ToolTipText = Nothing
        'PANELTEXTBOX_SERVER_PORT
        Me.PANELTEXTBOX_SERVER_PORT.Controls.Add(Me.TextBox_SERVER_PORT)
        Me.PANELTEXTBOX_SERVER_PORT.Location = New System.Drawing.Point(147, 205)
        Me.PANELTEXTBOX_SERVER_PORT.Name = "PANELTEXTBOX_SERVER_PORT"
        Me.PANELTEXTBOX_SERVER_PORT.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_SERVER_PORT.Size = New System.Drawing.Size(184, 22)
        Me.PANELTEXTBOX_SERVER_PORT.TabIndex = 9921
        'TextBox_SERVER_PORT
        Me.TextBox_SERVER_PORT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_SERVER_PORT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_SERVER_PORT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TextBox_SERVER_PORT.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_SERVER_PORT.MaxLength = 50
        Me.TextBox_SERVER_PORT.Multiline = True
        Me.TextBox_SERVER_PORT.Name = "TextBox_SERVER_PORT"
        Me.TextBox_SERVER_PORT.Size = New System.Drawing.Size(182, 20)
        Me.TextBox_SERVER_PORT.TabIndex = 4907
        Me.ToolTip1.SetToolTip(Me.TextBox_SERVER_PORT, "Sets Server Port")
        'PANELTEXTBOX_SERVER_PASSWORD
        Me.PANELTEXTBOX_SERVER_PASSWORD.Controls.Add(Me.TextBox_SERVER_PASS)
        Me.PANELTEXTBOX_SERVER_PASSWORD.Location = New System.Drawing.Point(147, 178)
        Me.PANELTEXTBOX_SERVER_PASSWORD.Name = "PANELTEXTBOX_SERVER_PASSWORD"
        Me.PANELTEXTBOX_SERVER_PASSWORD.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_SERVER_PASSWORD.Size = New System.Drawing.Size(184, 22)
        Me.PANELTEXTBOX_SERVER_PASSWORD.TabIndex = 9920
        'TextBox_SERVER_PASS
        Me.TextBox_SERVER_PASS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_SERVER_PASS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_SERVER_PASS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TextBox_SERVER_PASS.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_SERVER_PASS.MaxLength = 50
        Me.TextBox_SERVER_PASS.Multiline = True
        Me.TextBox_SERVER_PASS.Name = "TextBox_SERVER_PASS"
        Me.TextBox_SERVER_PASS.Size = New System.Drawing.Size(182, 20)
        Me.TextBox_SERVER_PASS.TabIndex = 4905
        Me.ToolTip1.SetToolTip(Me.TextBox_SERVER_PASS, "Sets Server Password")
        'PANELTEXTBOX_SERVER_DESC
        Me.PANELTEXTBOX_SERVER_DESC.Controls.Add(Me.TextBox_SERVER_DESC)
        Me.PANELTEXTBOX_SERVER_DESC.Location = New System.Drawing.Point(147, 73)
        Me.PANELTEXTBOX_SERVER_DESC.Name = "PANELTEXTBOX_SERVER_DESC"
        Me.PANELTEXTBOX_SERVER_DESC.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_SERVER_DESC.Size = New System.Drawing.Size(375, 100)
        Me.PANELTEXTBOX_SERVER_DESC.TabIndex = 9919
        'TextBox_SERVER_DESC
        Me.TextBox_SERVER_DESC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_SERVER_DESC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_SERVER_DESC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TextBox_SERVER_DESC.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_SERVER_DESC.MaxLength = 250
        Me.TextBox_SERVER_DESC.Multiline = True
        Me.TextBox_SERVER_DESC.Name = "TextBox_SERVER_DESC"
        Me.TextBox_SERVER_DESC.Size = New System.Drawing.Size(373, 98)
        Me.TextBox_SERVER_DESC.TabIndex = 4904
        Me.ToolTip1.SetToolTip(Me.TextBox_SERVER_DESC, "Sets Server Description")
        'PANELTEXTBOX_SERVER_NAME
        Me.PANELTEXTBOX_SERVER_NAME.Controls.Add(Me.TextBox_SERVER_NAME)
        Me.PANELTEXTBOX_SERVER_NAME.Location = New System.Drawing.Point(147, 46)
        Me.PANELTEXTBOX_SERVER_NAME.Name = "PANELTEXTBOX_SERVER_NAME"
        Me.PANELTEXTBOX_SERVER_NAME.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_SERVER_NAME.Size = New System.Drawing.Size(375, 22)
        Me.PANELTEXTBOX_SERVER_NAME.TabIndex = 9918
        'TextBox_SERVER_NAME
        Me.TextBox_SERVER_NAME.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_SERVER_NAME.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_SERVER_NAME.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TextBox_SERVER_NAME.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_SERVER_NAME.MaxLength = 50
        Me.TextBox_SERVER_NAME.Multiline = True
        Me.TextBox_SERVER_NAME.Name = "TextBox_SERVER_NAME"
        Me.TextBox_SERVER_NAME.Size = New System.Drawing.Size(373, 20)
        Me.TextBox_SERVER_NAME.TabIndex = 4903
        Me.ToolTip1.SetToolTip(Me.TextBox_SERVER_NAME, "Sets Server Name")
        'PANELTEXTBOX_MAXPLYRS
        Me.PANELTEXTBOX_MAXPLYRS.Controls.Add(Me.TextBox_SERVER_PLAYERS)
        Me.PANELTEXTBOX_MAXPLYRS.Location = New System.Drawing.Point(452, 206)
        Me.PANELTEXTBOX_MAXPLYRS.Name = "PANELTEXTBOX_MAXPLYRS"
        Me.PANELTEXTBOX_MAXPLYRS.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_MAXPLYRS.Size = New System.Drawing.Size(70, 22)
        Me.PANELTEXTBOX_MAXPLYRS.TabIndex = 9917
        'TextBox_SERVER_PLAYERS
        Me.TextBox_SERVER_PLAYERS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_SERVER_PLAYERS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_SERVER_PLAYERS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TextBox_SERVER_PLAYERS.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_SERVER_PLAYERS.MaxLength = 50
        Me.TextBox_SERVER_PLAYERS.Multiline = True
        Me.TextBox_SERVER_PLAYERS.Name = "TextBox_SERVER_PLAYERS"
        Me.TextBox_SERVER_PLAYERS.Size = New System.Drawing.Size(68, 20)
        Me.TextBox_SERVER_PLAYERS.TabIndex = 4908
        Me.ToolTip1.SetToolTip(Me.TextBox_SERVER_PLAYERS, "Sets Server Max Players")
        'PANELTEXTBOX_MAXPING
        Me.PANELTEXTBOX_MAXPING.Controls.Add(Me.TextBox_SERVER_PING)
        Me.PANELTEXTBOX_MAXPING.Location = New System.Drawing.Point(452, 179)
        Me.PANELTEXTBOX_MAXPING.Name = "PANELTEXTBOX_MAXPING"
        Me.PANELTEXTBOX_MAXPING.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_MAXPING.Size = New System.Drawing.Size(70, 22)
        Me.PANELTEXTBOX_MAXPING.TabIndex = 9916
        'TextBox_SERVER_PING
        Me.TextBox_SERVER_PING.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_SERVER_PING.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_SERVER_PING.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TextBox_SERVER_PING.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_SERVER_PING.MaxLength = 50
        Me.TextBox_SERVER_PING.Multiline = True
        Me.TextBox_SERVER_PING.Name = "TextBox_SERVER_PING"
        Me.TextBox_SERVER_PING.Size = New System.Drawing.Size(68, 20)
        Me.TextBox_SERVER_PING.TabIndex = 4906
        Me.ToolTip1.SetToolTip(Me.TextBox_SERVER_PING, "Sets Server Max Ping")
        'PANELTEXTBOX_SERVER_CUSTWRITEFOLDER
        Me.PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.Controls.Add(Me.TextBox_WRITE_FOLDER)
        Me.PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.Location = New System.Drawing.Point(970, 153)
        Me.PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.Name = "PANELTEXTBOX_SERVER_CUSTWRITEFOLDER"
        Me.PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.Size = New System.Drawing.Size(145, 22)
        Me.PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.TabIndex = 9915
        'TextBox_WRITE_FOLDER
        Me.TextBox_WRITE_FOLDER.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_WRITE_FOLDER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_WRITE_FOLDER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WRITE_FOLDER.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_WRITE_FOLDER.Multiline = True
        Me.TextBox_WRITE_FOLDER.Name = "TextBox_WRITE_FOLDER"
        Me.TextBox_WRITE_FOLDER.Size = New System.Drawing.Size(143, 20)
        Me.TextBox_WRITE_FOLDER.TabIndex = 4916
        Me.ToolTip1.SetToolTip(Me.TextBox_WRITE_FOLDER, "Custom write folder name")
        'Button_SERV_PRESET_CMP
        Me.Button_SERV_PRESET_CMP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SERV_PRESET_CMP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SERV_PRESET_CMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SERV_PRESET_CMP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SERV_PRESET_CMP.ForeColor = System.Drawing.Color.Black
        Me.Button_SERV_PRESET_CMP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SERV_PRESET_CMP.Location = New System.Drawing.Point(397, 10)
        Me.Button_SERV_PRESET_CMP.Name = "Button_SERV_PRESET_CMP"
        Me.Button_SERV_PRESET_CMP.Size = New System.Drawing.Size(110, 22)
        Me.Button_SERV_PRESET_CMP.TabIndex = 4944
        Me.Button_SERV_PRESET_CMP.Text = "COMPETITION"
        Me.ToolTip1.SetToolTip(Me.Button_SERV_PRESET_CMP, "Loads Competition Server Settings (Not Enabled Yet, Coming Soon)")
        Me.Button_SERV_PRESET_CMP.UseCompatibleTextRendering = True
        Me.Button_SERV_PRESET_CMP.UseVisualStyleBackColor = True
        'Button_SERV_PRESET_DEF
        Me.Button_SERV_PRESET_DEF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SERV_PRESET_DEF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SERV_PRESET_DEF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SERV_PRESET_DEF.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SERV_PRESET_DEF.ForeColor = System.Drawing.Color.Black
        Me.Button_SERV_PRESET_DEF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SERV_PRESET_DEF.Location = New System.Drawing.Point(167, 10)
        Me.Button_SERV_PRESET_DEF.Name = "Button_SERV_PRESET_DEF"
        Me.Button_SERV_PRESET_DEF.Size = New System.Drawing.Size(110, 22)
        Me.Button_SERV_PRESET_DEF.TabIndex = 4943
        Me.Button_SERV_PRESET_DEF.Text = "DEFAULT"
        Me.ToolTip1.SetToolTip(Me.Button_SERV_PRESET_DEF, "Loads Default Server Settings (Not Enabled Yet, Coming Soon)")
        Me.Button_SERV_PRESET_DEF.UseCompatibleTextRendering = True
        Me.Button_SERV_PRESET_DEF.UseVisualStyleBackColor = True
        'Button_SERV_PRESET_DED
        Me.Button_SERV_PRESET_DED.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SERV_PRESET_DED.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SERV_PRESET_DED.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SERV_PRESET_DED.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SERV_PRESET_DED.ForeColor = System.Drawing.Color.Black
        Me.Button_SERV_PRESET_DED.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SERV_PRESET_DED.Location = New System.Drawing.Point(282, 10)
        Me.Button_SERV_PRESET_DED.Name = "Button_SERV_PRESET_DED"
        Me.Button_SERV_PRESET_DED.Size = New System.Drawing.Size(110, 22)
        Me.Button_SERV_PRESET_DED.TabIndex = 4942
        Me.Button_SERV_PRESET_DED.Text = "DEDICATED"
        Me.ToolTip1.SetToolTip(Me.Button_SERV_PRESET_DED, "Loads Dedicated Server Settings  (Not Enabled Yet, Coming Soon)")
        Me.Button_SERV_PRESET_DED.UseCompatibleTextRendering = True
        Me.Button_SERV_PRESET_DED.UseVisualStyleBackColor = True
        'MetroSetLabel_SERVER_PRESET
        Me.MetroSetLabel_SERVER_PRESET.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERVER_PRESET.IsDerivedStyle = True
        Me.MetroSetLabel_SERVER_PRESET.Location = New System.Drawing.Point(15, 11)
        Me.MetroSetLabel_SERVER_PRESET.Name = "MetroSetLabel_SERVER_PRESET"
        Me.MetroSetLabel_SERVER_PRESET.Size = New System.Drawing.Size(261, 20)
        Me.MetroSetLabel_SERVER_PRESET.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERVER_PRESET.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERVER_PRESET.TabIndex = 4941
        Me.MetroSetLabel_SERVER_PRESET.Text = "Global Presets Control:"
        Me.MetroSetLabel_SERVER_PRESET.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERVER_PRESET.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERVER_PRESET.ThemeName = "MetroLight"
        'Button_LAUNCH_WEBGUI
        Me.Button_LAUNCH_WEBGUI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_LAUNCH_WEBGUI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_LAUNCH_WEBGUI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_LAUNCH_WEBGUI.Font = New System.Drawing.Font("Segoe UI", 8.5!)
        Me.Button_LAUNCH_WEBGUI.ForeColor = System.Drawing.Color.Black
        Me.Button_LAUNCH_WEBGUI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_LAUNCH_WEBGUI.Location = New System.Drawing.Point(970, 126)
        Me.Button_LAUNCH_WEBGUI.Name = "Button_LAUNCH_WEBGUI"
        Me.Button_LAUNCH_WEBGUI.Size = New System.Drawing.Size(145, 22)
        Me.Button_LAUNCH_WEBGUI.TabIndex = 4914
        Me.Button_LAUNCH_WEBGUI.Text = "Launch Local WebGUI"
        Me.ToolTip1.SetToolTip(Me.Button_LAUNCH_WEBGUI, "Launch the Server WebGUI Interface")
        Me.Button_LAUNCH_WEBGUI.UseCompatibleTextRendering = True
        Me.Button_LAUNCH_WEBGUI.UseVisualStyleBackColor = True
        'TextBox_SERVER_SETTINGS_GENERATE_DEFAULT
        Me.TextBox_SERVER_SETTINGS_GENERATE_DEFAULT.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TextBox_SERVER_SETTINGS_GENERATE_DEFAULT.Location = New System.Drawing.Point(1151, 584)
        Me.TextBox_SERVER_SETTINGS_GENERATE_DEFAULT.Multiline = True
        Me.TextBox_SERVER_SETTINGS_GENERATE_DEFAULT.Name = "TextBox_SERVER_SETTINGS_GENERATE_DEFAULT"
        Me.TextBox_SERVER_SETTINGS_GENERATE_DEFAULT.Size = New System.Drawing.Size(36, 26)
        Me.TextBox_SERVER_SETTINGS_GENERATE_DEFAULT.TabIndex = 1421
        Me.TextBox_SERVER_SETTINGS_GENERATE_DEFAULT.Text = resources.GetString("TextBox_SERVER_SETTINGS_GENERATE_DEFAULT.Text")
        Me.TextBox_SERVER_SETTINGS_GENERATE_DEFAULT.Visible = False
        'MetroSetSwitch_SERV_PAUSECLIENT
        Me.MetroSetSwitch_SERV_PAUSECLIENT.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_PAUSECLIENT.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_PAUSECLIENT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_PAUSECLIENT.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PAUSECLIENT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_PAUSECLIENT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_PAUSECLIENT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PAUSECLIENT.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PAUSECLIENT.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PAUSECLIENT.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_PAUSECLIENT.Location = New System.Drawing.Point(210, 320)
        Me.MetroSetSwitch_SERV_PAUSECLIENT.Name = "MetroSetSwitch_SERV_PAUSECLIENT"
        Me.MetroSetSwitch_SERV_PAUSECLIENT.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_PAUSECLIENT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_PAUSECLIENT.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_PAUSECLIENT.Switched = False
        Me.MetroSetSwitch_SERV_PAUSECLIENT.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_PAUSECLIENT.TabIndex = 4919
        Me.MetroSetSwitch_SERV_PAUSECLIENT.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_PAUSECLIENT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_PAUSECLIENT, "Pauses the mission if there are no clients")
        Me.MetroSetSwitch_SERV_PAUSECLIENT.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        'MetroSetLabel_SERV_PAUSE_CLIENTS
        Me.MetroSetLabel_SERV_PAUSE_CLIENTS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_PAUSE_CLIENTS.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_PAUSE_CLIENTS.Location = New System.Drawing.Point(21, 321)
        Me.MetroSetLabel_SERV_PAUSE_CLIENTS.Name = "MetroSetLabel_SERV_PAUSE_CLIENTS"
        Me.MetroSetLabel_SERV_PAUSE_CLIENTS.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_PAUSE_CLIENTS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_PAUSE_CLIENTS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_PAUSE_CLIENTS.TabIndex = 1420
        Me.MetroSetLabel_SERV_PAUSE_CLIENTS.Text = "Pause with No Clients"
        Me.MetroSetLabel_SERV_PAUSE_CLIENTS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_PAUSE_CLIENTS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_PAUSE_CLIENTS.ThemeName = "MetroLight"
        'MetroSetSwitch_SERV_MSNSHFL
        Me.MetroSetSwitch_SERV_MSNSHFL.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_MSNSHFL.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_MSNSHFL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_MSNSHFL.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_MSNSHFL.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_MSNSHFL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_MSNSHFL.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_MSNSHFL.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_MSNSHFL.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_MSNSHFL.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_MSNSHFL.Location = New System.Drawing.Point(210, 374)
        Me.MetroSetSwitch_SERV_MSNSHFL.Name = "MetroSetSwitch_SERV_MSNSHFL"
        Me.MetroSetSwitch_SERV_MSNSHFL.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_MSNSHFL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_MSNSHFL.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_MSNSHFL.Switched = False
        Me.MetroSetSwitch_SERV_MSNSHFL.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_MSNSHFL.TabIndex = 4920
        Me.MetroSetSwitch_SERV_MSNSHFL.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_MSNSHFL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_MSNSHFL, "Shuffles the mission list")
        Me.MetroSetSwitch_SERV_MSNSHFL.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        'MetroSetLabel_SERV_MSN_SHUFFLE
        Me.MetroSetLabel_SERV_MSN_SHUFFLE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_MSN_SHUFFLE.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_MSN_SHUFFLE.Location = New System.Drawing.Point(21, 375)
        Me.MetroSetLabel_SERV_MSN_SHUFFLE.Name = "MetroSetLabel_SERV_MSN_SHUFFLE"
        Me.MetroSetLabel_SERV_MSN_SHUFFLE.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_MSN_SHUFFLE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_MSN_SHUFFLE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_MSN_SHUFFLE.TabIndex = 1418
        Me.MetroSetLabel_SERV_MSN_SHUFFLE.Text = "Mission List Shuffle"
        Me.MetroSetLabel_SERV_MSN_SHUFFLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_MSN_SHUFFLE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_MSN_SHUFFLE.ThemeName = "MetroLight"
        'MetroSetLabel_SERV_MAX_PLYRS
        Me.MetroSetLabel_SERV_MAX_PLYRS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_MAX_PLYRS.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_MAX_PLYRS.Location = New System.Drawing.Point(350, 206)
        Me.MetroSetLabel_SERV_MAX_PLYRS.Name = "MetroSetLabel_SERV_MAX_PLYRS"
        Me.MetroSetLabel_SERV_MAX_PLYRS.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_MAX_PLYRS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_MAX_PLYRS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_MAX_PLYRS.TabIndex = 1415
        Me.MetroSetLabel_SERV_MAX_PLYRS.Text = "Max Players"
        Me.MetroSetLabel_SERV_MAX_PLYRS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_MAX_PLYRS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_MAX_PLYRS.ThemeName = "MetroLight"
        'TextBox_SERVER_CLEAN
        Me.TextBox_SERVER_CLEAN.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TextBox_SERVER_CLEAN.Location = New System.Drawing.Point(1151, 530)
        Me.TextBox_SERVER_CLEAN.Multiline = True
        Me.TextBox_SERVER_CLEAN.Name = "TextBox_SERVER_CLEAN"
        Me.TextBox_SERVER_CLEAN.Size = New System.Drawing.Size(36, 22)
        Me.TextBox_SERVER_CLEAN.TabIndex = 1414
        Me.TextBox_SERVER_CLEAN.Visible = False
        Me.TextBox_SERVER_CLEAN.WordWrap = False
        'TextBox_IMPORT_OLD
        Me.TextBox_IMPORT_OLD.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TextBox_IMPORT_OLD.Location = New System.Drawing.Point(1152, 643)
        Me.TextBox_IMPORT_OLD.Multiline = True
        Me.TextBox_IMPORT_OLD.Name = "TextBox_IMPORT_OLD"
        Me.TextBox_IMPORT_OLD.Size = New System.Drawing.Size(35, 17)
        Me.TextBox_IMPORT_OLD.TabIndex = 1413
        Me.TextBox_IMPORT_OLD.Visible = False
        'TextBox_IMPORT_RAW
        Me.TextBox_IMPORT_RAW.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TextBox_IMPORT_RAW.Location = New System.Drawing.Point(1151, 616)
        Me.TextBox_IMPORT_RAW.Multiline = True
        Me.TextBox_IMPORT_RAW.Name = "TextBox_IMPORT_RAW"
        Me.TextBox_IMPORT_RAW.Size = New System.Drawing.Size(36, 21)
        Me.TextBox_IMPORT_RAW.TabIndex = 1412
        Me.TextBox_IMPORT_RAW.Visible = False
        'Button_SERVER_OPTIONS_BACKUP
        Me.Button_SERVER_OPTIONS_BACKUP.BackColor = System.Drawing.Color.Transparent
        Me.Button_SERVER_OPTIONS_BACKUP.BackgroundImage = CType(resources.GetObject("Button_SERVER_OPTIONS_BACKUP.BackgroundImage"), System.Drawing.Image)
        Me.Button_SERVER_OPTIONS_BACKUP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SERVER_OPTIONS_BACKUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SERVER_OPTIONS_BACKUP.FlatAppearance.BorderSize = 0
        Me.Button_SERVER_OPTIONS_BACKUP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SERVER_OPTIONS_BACKUP.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Button_SERVER_OPTIONS_BACKUP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SERVER_OPTIONS_BACKUP.Location = New System.Drawing.Point(566, 11)
        Me.Button_SERVER_OPTIONS_BACKUP.Name = "Button_SERVER_OPTIONS_BACKUP"
        Me.Button_SERVER_OPTIONS_BACKUP.Size = New System.Drawing.Size(20, 20)
        Me.Button_SERVER_OPTIONS_BACKUP.TabIndex = 4902
        Me.Button_SERVER_OPTIONS_BACKUP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_SERVER_OPTIONS_BACKUP.UseVisualStyleBackColor = False
        'Button_SERVER_OPTIONS_SAVE
        Me.Button_SERVER_OPTIONS_SAVE.BackColor = System.Drawing.Color.Transparent
        Me.Button_SERVER_OPTIONS_SAVE.BackgroundImage = CType(resources.GetObject("Button_SERVER_OPTIONS_SAVE.BackgroundImage"), System.Drawing.Image)
        Me.Button_SERVER_OPTIONS_SAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SERVER_OPTIONS_SAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SERVER_OPTIONS_SAVE.FlatAppearance.BorderSize = 0
        Me.Button_SERVER_OPTIONS_SAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SERVER_OPTIONS_SAVE.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Button_SERVER_OPTIONS_SAVE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SERVER_OPTIONS_SAVE.Location = New System.Drawing.Point(539, 11)
        Me.Button_SERVER_OPTIONS_SAVE.Name = "Button_SERVER_OPTIONS_SAVE"
        Me.Button_SERVER_OPTIONS_SAVE.Size = New System.Drawing.Size(20, 20)
        Me.Button_SERVER_OPTIONS_SAVE.TabIndex = 4901
        Me.Button_SERVER_OPTIONS_SAVE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_SERVER_OPTIONS_SAVE.UseVisualStyleBackColor = False
        'Button_SERVER_OPTIONS_REFRESH
        Me.Button_SERVER_OPTIONS_REFRESH.BackColor = System.Drawing.Color.Transparent
        Me.Button_SERVER_OPTIONS_REFRESH.BackgroundImage = CType(resources.GetObject("Button_SERVER_OPTIONS_REFRESH.BackgroundImage"), System.Drawing.Image)
        Me.Button_SERVER_OPTIONS_REFRESH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SERVER_OPTIONS_REFRESH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SERVER_OPTIONS_REFRESH.FlatAppearance.BorderSize = 0
        Me.Button_SERVER_OPTIONS_REFRESH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SERVER_OPTIONS_REFRESH.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Button_SERVER_OPTIONS_REFRESH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SERVER_OPTIONS_REFRESH.Location = New System.Drawing.Point(512, 11)
        Me.Button_SERVER_OPTIONS_REFRESH.Name = "Button_SERVER_OPTIONS_REFRESH"
        Me.Button_SERVER_OPTIONS_REFRESH.Size = New System.Drawing.Size(20, 20)
        Me.Button_SERVER_OPTIONS_REFRESH.TabIndex = 4900
        Me.Button_SERVER_OPTIONS_REFRESH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_SERVER_OPTIONS_REFRESH.UseVisualStyleBackColor = False
        'TextBox_SERVER_OPTIONS_B
        Me.TextBox_SERVER_OPTIONS_B.Location = New System.Drawing.Point(1151, 557)
        Me.TextBox_SERVER_OPTIONS_B.Multiline = True
        Me.TextBox_SERVER_OPTIONS_B.Name = "TextBox_SERVER_OPTIONS_B"
        Me.TextBox_SERVER_OPTIONS_B.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_SERVER_OPTIONS_B.TabIndex = 1386
        Me.TextBox_SERVER_OPTIONS_B.Visible = False
        'TextBox_SERVER_OPTIONS_A
        Me.TextBox_SERVER_OPTIONS_A.Location = New System.Drawing.Point(1151, 503)
        Me.TextBox_SERVER_OPTIONS_A.Multiline = True
        Me.TextBox_SERVER_OPTIONS_A.Name = "TextBox_SERVER_OPTIONS_A"
        Me.TextBox_SERVER_OPTIONS_A.Size = New System.Drawing.Size(36, 21)
        Me.TextBox_SERVER_OPTIONS_A.TabIndex = 1385
        Me.TextBox_SERVER_OPTIONS_A.Visible = False
        'MetroSetComboBox_RESUME_MODE
        Me.MetroSetComboBox_RESUME_MODE.AllowDrop = True
        Me.MetroSetComboBox_RESUME_MODE.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_RESUME_MODE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_RESUME_MODE.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_RESUME_MODE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_RESUME_MODE.CausesValidation = False
        Me.MetroSetComboBox_RESUME_MODE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_RESUME_MODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_RESUME_MODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_RESUME_MODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_RESUME_MODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_RESUME_MODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_RESUME_MODE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_RESUME_MODE.FormattingEnabled = True
        Me.MetroSetComboBox_RESUME_MODE.IsDerivedStyle = True
        Me.MetroSetComboBox_RESUME_MODE.ItemHeight = 16
        Me.MetroSetComboBox_RESUME_MODE.Items.AddRange(New Object() {"RESUME MANUAL", "RESUME ON LOAD", "RESUME WITH CLIENTS"})
        Me.MetroSetComboBox_RESUME_MODE.Location = New System.Drawing.Point(147, 231)
        Me.MetroSetComboBox_RESUME_MODE.Name = "MetroSetComboBox_RESUME_MODE"
        Me.MetroSetComboBox_RESUME_MODE.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_RESUME_MODE.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_RESUME_MODE.Size = New System.Drawing.Size(184, 22)
        Me.MetroSetComboBox_RESUME_MODE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_RESUME_MODE.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_RESUME_MODE.TabIndex = 4909
        Me.MetroSetComboBox_RESUME_MODE.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_RESUME_MODE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_RESUME_MODE, "Sets Server Resume Mode")
        'MetroSetLabel_SERV_RESUME_MODE
        Me.MetroSetLabel_SERV_RESUME_MODE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_RESUME_MODE.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_RESUME_MODE.Location = New System.Drawing.Point(21, 232)
        Me.MetroSetLabel_SERV_RESUME_MODE.Name = "MetroSetLabel_SERV_RESUME_MODE"
        Me.MetroSetLabel_SERV_RESUME_MODE.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_RESUME_MODE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_RESUME_MODE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_RESUME_MODE.TabIndex = 1383
        Me.MetroSetLabel_SERV_RESUME_MODE.Text = "Resume Mode:"
        Me.MetroSetLabel_SERV_RESUME_MODE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_RESUME_MODE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_RESUME_MODE.ThemeName = "MetroLight"
        'MetroSetLabel_SERV_MAX_PING
        Me.MetroSetLabel_SERV_MAX_PING.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_MAX_PING.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_MAX_PING.Location = New System.Drawing.Point(350, 179)
        Me.MetroSetLabel_SERV_MAX_PING.Name = "MetroSetLabel_SERV_MAX_PING"
        Me.MetroSetLabel_SERV_MAX_PING.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_MAX_PING.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_MAX_PING.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_MAX_PING.TabIndex = 1381
        Me.MetroSetLabel_SERV_MAX_PING.Text = "Max Ping (ms)"
        Me.MetroSetLabel_SERV_MAX_PING.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_MAX_PING.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_MAX_PING.ThemeName = "MetroLight"
        'MetroSetSwitch_SERV_POOL
        Me.MetroSetSwitch_SERV_POOL.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_POOL.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_POOL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_POOL.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_POOL.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_POOL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_POOL.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_POOL.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_POOL.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_POOL.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_POOL.Location = New System.Drawing.Point(210, 401)
        Me.MetroSetSwitch_SERV_POOL.Name = "MetroSetSwitch_SERV_POOL"
        Me.MetroSetSwitch_SERV_POOL.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_POOL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_POOL.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_POOL.Switched = False
        Me.MetroSetSwitch_SERV_POOL.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_POOL.TabIndex = 4921
        Me.MetroSetSwitch_SERV_POOL.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_POOL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_POOL, "Allows the Players Pool")
        Me.MetroSetSwitch_SERV_POOL.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        'MetroSetLabel_SERV_PLAYER_POOL
        Me.MetroSetLabel_SERV_PLAYER_POOL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_PLAYER_POOL.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_PLAYER_POOL.Location = New System.Drawing.Point(21, 402)
        Me.MetroSetLabel_SERV_PLAYER_POOL.Name = "MetroSetLabel_SERV_PLAYER_POOL"
        Me.MetroSetLabel_SERV_PLAYER_POOL.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_PLAYER_POOL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_PLAYER_POOL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_PLAYER_POOL.TabIndex = 1380
        Me.MetroSetLabel_SERV_PLAYER_POOL.Text = "Allow Players Pool"
        Me.MetroSetLabel_SERV_PLAYER_POOL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_PLAYER_POOL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_PLAYER_POOL.ThemeName = "MetroLight"
        'MetroSetLabel_SERV_PORT
        Me.MetroSetLabel_SERV_PORT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_PORT.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_PORT.Location = New System.Drawing.Point(21, 206)
        Me.MetroSetLabel_SERV_PORT.Name = "MetroSetLabel_SERV_PORT"
        Me.MetroSetLabel_SERV_PORT.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_PORT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_PORT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_PORT.TabIndex = 1377
        Me.MetroSetLabel_SERV_PORT.Text = "Server Port"
        Me.MetroSetLabel_SERV_PORT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_PORT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_PORT.ThemeName = "MetroLight"
        'MetroSetSwitch_SERV_EVENT_CON
        Me.MetroSetSwitch_SERV_EVENT_CON.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_EVENT_CON.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_EVENT_CON.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_CON.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_CON.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_EVENT_CON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_EVENT_CON.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_CON.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_CON.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_CON.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_EVENT_CON.Location = New System.Drawing.Point(523, 429)
        Me.MetroSetSwitch_SERV_EVENT_CON.Name = "MetroSetSwitch_SERV_EVENT_CON"
        Me.MetroSetSwitch_SERV_EVENT_CON.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_EVENT_CON.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_EVENT_CON.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_EVENT_CON.Switched = False
        Me.MetroSetSwitch_SERV_EVENT_CON.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_CON.TabIndex = 4935
        Me.MetroSetSwitch_SERV_EVENT_CON.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_EVENT_CON.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_EVENT_CON, "Shows Events in Chat window : Connects")
        Me.MetroSetSwitch_SERV_EVENT_CON.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        'MetroSetLabel_SERV_EVENTCON
        Me.MetroSetLabel_SERV_EVENTCON.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_EVENTCON.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_EVENTCON.Location = New System.Drawing.Point(350, 430)
        Me.MetroSetLabel_SERV_EVENTCON.Name = "MetroSetLabel_SERV_EVENTCON"
        Me.MetroSetLabel_SERV_EVENTCON.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_EVENTCON.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_EVENTCON.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_EVENTCON.TabIndex = 1376
        Me.MetroSetLabel_SERV_EVENTCON.Text = "Event : Player Connect"
        Me.MetroSetLabel_SERV_EVENTCON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_EVENTCON.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_EVENTCON.ThemeName = "MetroLight"
        'MetroSetSwitch_SERV_EVENT_TOF
        Me.MetroSetSwitch_SERV_EVENT_TOF.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_EVENT_TOF.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_EVENT_TOF.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_TOF.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_TOF.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_EVENT_TOF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_EVENT_TOF.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_TOF.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_TOF.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_TOF.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_EVENT_TOF.Location = New System.Drawing.Point(523, 564)
        Me.MetroSetSwitch_SERV_EVENT_TOF.Name = "MetroSetSwitch_SERV_EVENT_TOF"
        Me.MetroSetSwitch_SERV_EVENT_TOF.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_EVENT_TOF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_EVENT_TOF.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_EVENT_TOF.Switched = False
        Me.MetroSetSwitch_SERV_EVENT_TOF.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_TOF.TabIndex = 4940
        Me.MetroSetSwitch_SERV_EVENT_TOF.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_EVENT_TOF.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_EVENT_TOF, "Shows Events in Chat window : Take Offs")
        Me.MetroSetSwitch_SERV_EVENT_TOF.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        'MetroSetLabel_SERV_EVENTTAKEOFF
        Me.MetroSetLabel_SERV_EVENTTAKEOFF.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_EVENTTAKEOFF.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_EVENTTAKEOFF.Location = New System.Drawing.Point(350, 565)
        Me.MetroSetLabel_SERV_EVENTTAKEOFF.Name = "MetroSetLabel_SERV_EVENTTAKEOFF"
        Me.MetroSetLabel_SERV_EVENTTAKEOFF.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_EVENTTAKEOFF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_EVENTTAKEOFF.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_EVENTTAKEOFF.TabIndex = 1374
        Me.MetroSetLabel_SERV_EVENTTAKEOFF.Text = "Event : Player Take Off"
        Me.MetroSetLabel_SERV_EVENTTAKEOFF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_EVENTTAKEOFF.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_EVENTTAKEOFF.ThemeName = "MetroLight"
        'MetroSetSwitch_SERV_EVENT_CRH
        Me.MetroSetSwitch_SERV_EVENT_CRH.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_EVENT_CRH.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_EVENT_CRH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_CRH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_CRH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_EVENT_CRH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_EVENT_CRH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_CRH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_CRH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_CRH.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_EVENT_CRH.Location = New System.Drawing.Point(523, 537)
        Me.MetroSetSwitch_SERV_EVENT_CRH.Name = "MetroSetSwitch_SERV_EVENT_CRH"
        Me.MetroSetSwitch_SERV_EVENT_CRH.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_EVENT_CRH.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_EVENT_CRH.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_EVENT_CRH.Switched = False
        Me.MetroSetSwitch_SERV_EVENT_CRH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_CRH.TabIndex = 4939
        Me.MetroSetSwitch_SERV_EVENT_CRH.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_EVENT_CRH.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_EVENT_CRH, "Shows Events in Chat window : Crashes")
        Me.MetroSetSwitch_SERV_EVENT_CRH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        'MetroSetLabel_SERV_EVENTCRASH
        Me.MetroSetLabel_SERV_EVENTCRASH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_EVENTCRASH.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_EVENTCRASH.Location = New System.Drawing.Point(350, 538)
        Me.MetroSetLabel_SERV_EVENTCRASH.Name = "MetroSetLabel_SERV_EVENTCRASH"
        Me.MetroSetLabel_SERV_EVENTCRASH.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_EVENTCRASH.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_EVENTCRASH.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_EVENTCRASH.TabIndex = 1372
        Me.MetroSetLabel_SERV_EVENTCRASH.Text = "Event : Player Crash"
        Me.MetroSetLabel_SERV_EVENTCRASH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_EVENTCRASH.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_EVENTCRASH.ThemeName = "MetroLight"
        'MetroSetSwitch_SERV_EVENT_KIL
        Me.MetroSetSwitch_SERV_EVENT_KIL.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_EVENT_KIL.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_EVENT_KIL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_KIL.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_KIL.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_EVENT_KIL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_EVENT_KIL.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_KIL.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_KIL.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_KIL.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_EVENT_KIL.Location = New System.Drawing.Point(523, 510)
        Me.MetroSetSwitch_SERV_EVENT_KIL.Name = "MetroSetSwitch_SERV_EVENT_KIL"
        Me.MetroSetSwitch_SERV_EVENT_KIL.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_EVENT_KIL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_EVENT_KIL.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_EVENT_KIL.Switched = False
        Me.MetroSetSwitch_SERV_EVENT_KIL.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_KIL.TabIndex = 4938
        Me.MetroSetSwitch_SERV_EVENT_KIL.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_EVENT_KIL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_EVENT_KIL, "Shows Events in Chat window : Kills")
        Me.MetroSetSwitch_SERV_EVENT_KIL.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        'MetroSetLabel_SERV_EVENTKILL
        Me.MetroSetLabel_SERV_EVENTKILL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_EVENTKILL.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_EVENTKILL.Location = New System.Drawing.Point(350, 511)
        Me.MetroSetLabel_SERV_EVENTKILL.Name = "MetroSetLabel_SERV_EVENTKILL"
        Me.MetroSetLabel_SERV_EVENTKILL.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_EVENTKILL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_EVENTKILL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_EVENTKILL.TabIndex = 1370
        Me.MetroSetLabel_SERV_EVENTKILL.Text = "Event : Player Kill"
        Me.MetroSetLabel_SERV_EVENTKILL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_EVENTKILL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_EVENTKILL.ThemeName = "MetroLight"
        'MetroSetSwitch_SERV_EVENT_EJT
        Me.MetroSetSwitch_SERV_EVENT_EJT.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_EVENT_EJT.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_EVENT_EJT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_EJT.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_EJT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_EVENT_EJT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_EVENT_EJT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
    End Sub
End Class
