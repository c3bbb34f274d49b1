Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart85()
        '
        'SERVER_SETTINGS_DEDSERV_STD_SWITCH
        '
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.DisabledCheckColor = Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.DisabledUnCheckColor = Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.IsDerivedStyle = True
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.Location = New Point(295, 290)
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.Name = "SERVER_SETTINGS_DEDSERV_STD_SWITCH"
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.Size = New Size(58, 22)
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.StyleManager = STYLE_MANAGER_MAIN
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.Switched = True
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.SymbolColor = Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.TabIndex = 4910
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.ThemeAuthor = "Narwin"
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(SERVER_SETTINGS_DEDSERV_STD_SWITCH, "Enables Standard Mode")
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.UnCheckColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_ALLOW_SCRSHOT
        '
        SERVER_SETTINGS_ALLOW_SCRSHOT.BackColor = Color.Transparent
        SERVER_SETTINGS_ALLOW_SCRSHOT.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_ALLOW_SCRSHOT.Location = New Point(420, 600)
        SERVER_SETTINGS_ALLOW_SCRSHOT.Name = "SERVER_SETTINGS_ALLOW_SCRSHOT"
        SERVER_SETTINGS_ALLOW_SCRSHOT.Size = New Size(213, 22)
        SERVER_SETTINGS_ALLOW_SCRSHOT.TabIndex = 9940
        SERVER_SETTINGS_ALLOW_SCRSHOT.Text = "Allow Server Client Screenshots"
        '
        'SERVER_SETTINGS_ALLOW_BORT
        '
        SERVER_SETTINGS_ALLOW_BORT.BackColor = Color.Transparent
        SERVER_SETTINGS_ALLOW_BORT.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_ALLOW_BORT.Location = New Point(420, 575)
        SERVER_SETTINGS_ALLOW_BORT.Name = "SERVER_SETTINGS_ALLOW_BORT"
        SERVER_SETTINGS_ALLOW_BORT.Size = New Size(213, 22)
        SERVER_SETTINGS_ALLOW_BORT.TabIndex = 9939
        SERVER_SETTINGS_ALLOW_BORT.Text = "Allow Changing Tail Number"
        '
        'SERVER_SETTINGS_ALLOW_LIVERY
        '
        SERVER_SETTINGS_ALLOW_LIVERY.BackColor = Color.Transparent
        SERVER_SETTINGS_ALLOW_LIVERY.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_ALLOW_LIVERY.Location = New Point(420, 550)
        SERVER_SETTINGS_ALLOW_LIVERY.Name = "SERVER_SETTINGS_ALLOW_LIVERY"
        SERVER_SETTINGS_ALLOW_LIVERY.Size = New Size(213, 22)
        SERVER_SETTINGS_ALLOW_LIVERY.TabIndex = 9938
        SERVER_SETTINGS_ALLOW_LIVERY.Text = "Allow Changing Livery"
        '
        'SERVER_SETTINGS_ALLOW_OWNSHIP_EXPORT
        '
        SERVER_SETTINGS_ALLOW_OWNSHIP_EXPORT.BackColor = Color.Transparent
        SERVER_SETTINGS_ALLOW_OWNSHIP_EXPORT.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_ALLOW_OWNSHIP_EXPORT.Location = New Point(420, 525)
        SERVER_SETTINGS_ALLOW_OWNSHIP_EXPORT.Name = "SERVER_SETTINGS_ALLOW_OWNSHIP_EXPORT"
        SERVER_SETTINGS_ALLOW_OWNSHIP_EXPORT.Size = New Size(213, 22)
        SERVER_SETTINGS_ALLOW_OWNSHIP_EXPORT.TabIndex = 9937
        SERVER_SETTINGS_ALLOW_OWNSHIP_EXPORT.Text = "Allow Ownship Export"
        '
        'SERVER_SETTINGS_ALLOW_OBJECT_EXPORT
        '
        SERVER_SETTINGS_ALLOW_OBJECT_EXPORT.BackColor = Color.Transparent
        SERVER_SETTINGS_ALLOW_OBJECT_EXPORT.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_ALLOW_OBJECT_EXPORT.Location = New Point(420, 500)
        SERVER_SETTINGS_ALLOW_OBJECT_EXPORT.Name = "SERVER_SETTINGS_ALLOW_OBJECT_EXPORT"
        SERVER_SETTINGS_ALLOW_OBJECT_EXPORT.Size = New Size(213, 22)
        SERVER_SETTINGS_ALLOW_OBJECT_EXPORT.TabIndex = 9936
        SERVER_SETTINGS_ALLOW_OBJECT_EXPORT.Text = "Allow Object Export"
        '
        'SERVER_SETTINGS_ALLOW_SENSOR_EXPORT
        '
        SERVER_SETTINGS_ALLOW_SENSOR_EXPORT.BackColor = Color.Transparent
        SERVER_SETTINGS_ALLOW_SENSOR_EXPORT.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_ALLOW_SENSOR_EXPORT.Location = New Point(420, 475)
        SERVER_SETTINGS_ALLOW_SENSOR_EXPORT.Name = "SERVER_SETTINGS_ALLOW_SENSOR_EXPORT"
        SERVER_SETTINGS_ALLOW_SENSOR_EXPORT.Size = New Size(213, 22)
        SERVER_SETTINGS_ALLOW_SENSOR_EXPORT.TabIndex = 9935
        SERVER_SETTINGS_ALLOW_SENSOR_EXPORT.Text = "Allow Sensors Export"
        '
        'SERVER_SETTINGS_ALLOW_DYN_RADIO
        '
        SERVER_SETTINGS_ALLOW_DYN_RADIO.BackColor = Color.Transparent
        SERVER_SETTINGS_ALLOW_DYN_RADIO.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_ALLOW_DYN_RADIO.Location = New Point(420, 450)
        SERVER_SETTINGS_ALLOW_DYN_RADIO.Name = "SERVER_SETTINGS_ALLOW_DYN_RADIO"
        SERVER_SETTINGS_ALLOW_DYN_RADIO.Size = New Size(213, 22)
        SERVER_SETTINGS_ALLOW_DYN_RADIO.TabIndex = 9934
        SERVER_SETTINGS_ALLOW_DYN_RADIO.Text = "Allow Dynamic Radio"
        '
        'SERVER_SETTINGS_ALLOW_TRIAL
        '
        SERVER_SETTINGS_ALLOW_TRIAL.BackColor = Color.Transparent
        SERVER_SETTINGS_ALLOW_TRIAL.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_ALLOW_TRIAL.Location = New Point(420, 425)
        SERVER_SETTINGS_ALLOW_TRIAL.Name = "SERVER_SETTINGS_ALLOW_TRIAL"
        SERVER_SETTINGS_ALLOW_TRIAL.Size = New Size(213, 22)
        SERVER_SETTINGS_ALLOW_TRIAL.TabIndex = 9933
        SERVER_SETTINGS_ALLOW_TRIAL.Text = "Allow Trial Only Clients"
        '
        'SERVER_SETTINGS_ALLOW_POOL
        '
        SERVER_SETTINGS_ALLOW_POOL.BackColor = Color.Transparent
        SERVER_SETTINGS_ALLOW_POOL.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_ALLOW_POOL.Location = New Point(420, 400)
        SERVER_SETTINGS_ALLOW_POOL.Name = "SERVER_SETTINGS_ALLOW_POOL"
        SERVER_SETTINGS_ALLOW_POOL.Size = New Size(213, 22)
        SERVER_SETTINGS_ALLOW_POOL.TabIndex = 9932
        SERVER_SETTINGS_ALLOW_POOL.Text = "Allow Players Pool"
        '
        'SERVER_SETTINGS_REQ_PURE_SCRIPTS
        '
        SERVER_SETTINGS_REQ_PURE_SCRIPTS.BackColor = Color.Transparent
        SERVER_SETTINGS_REQ_PURE_SCRIPTS.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_REQ_PURE_SCRIPTS.Location = New Point(20, 625)
        SERVER_SETTINGS_REQ_PURE_SCRIPTS.Name = "SERVER_SETTINGS_REQ_PURE_SCRIPTS"
        SERVER_SETTINGS_REQ_PURE_SCRIPTS.Size = New Size(213, 22)
        SERVER_SETTINGS_REQ_PURE_SCRIPTS.TabIndex = 9950
        SERVER_SETTINGS_REQ_PURE_SCRIPTS.Text = "Require Pure Scripts"
        '
        'SERVER_SETTINGS_REQ_PURE_TEXTURES
        '
        SERVER_SETTINGS_REQ_PURE_TEXTURES.BackColor = Color.Transparent
        SERVER_SETTINGS_REQ_PURE_TEXTURES.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_REQ_PURE_TEXTURES.Location = New Point(20, 600)
        SERVER_SETTINGS_REQ_PURE_TEXTURES.Name = "SERVER_SETTINGS_REQ_PURE_TEXTURES"
        SERVER_SETTINGS_REQ_PURE_TEXTURES.Size = New Size(213, 22)
        SERVER_SETTINGS_REQ_PURE_TEXTURES.TabIndex = 9949
        SERVER_SETTINGS_REQ_PURE_TEXTURES.Text = "Require Pure Textures"
        '
        'SERVER_SETTINGS_REQ_PURE_MODELS
        '
        SERVER_SETTINGS_REQ_PURE_MODELS.BackColor = Color.Transparent
        SERVER_SETTINGS_REQ_PURE_MODELS.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_REQ_PURE_MODELS.Location = New Point(20, 575)
        SERVER_SETTINGS_REQ_PURE_MODELS.Name = "SERVER_SETTINGS_REQ_PURE_MODELS"
        SERVER_SETTINGS_REQ_PURE_MODELS.Size = New Size(213, 22)
        SERVER_SETTINGS_REQ_PURE_MODELS.TabIndex = 9948
        SERVER_SETTINGS_REQ_PURE_MODELS.Text = "Require Pure Models"
        '
        'SERVER_SETTINGS_REQ_PURE_CLIENTS
        '
        SERVER_SETTINGS_REQ_PURE_CLIENTS.BackColor = Color.Transparent
        SERVER_SETTINGS_REQ_PURE_CLIENTS.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_REQ_PURE_CLIENTS.Location = New Point(20, 550)
        SERVER_SETTINGS_REQ_PURE_CLIENTS.Name = "SERVER_SETTINGS_REQ_PURE_CLIENTS"
        SERVER_SETTINGS_REQ_PURE_CLIENTS.Size = New Size(213, 22)
        SERVER_SETTINGS_REQ_PURE_CLIENTS.TabIndex = 9947
        SERVER_SETTINGS_REQ_PURE_CLIENTS.Text = "Require Pure Clients"
        '
        'SERVER_SETTINGS_MISSION_SHUFFLE
        '
        SERVER_SETTINGS_MISSION_SHUFFLE.BackColor = Color.Transparent
        SERVER_SETTINGS_MISSION_SHUFFLE.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_MISSION_SHUFFLE.Location = New Point(20, 525)
        SERVER_SETTINGS_MISSION_SHUFFLE.Name = "SERVER_SETTINGS_MISSION_SHUFFLE"
        SERVER_SETTINGS_MISSION_SHUFFLE.Size = New Size(213, 22)
        SERVER_SETTINGS_MISSION_SHUFFLE.TabIndex = 9946
        SERVER_SETTINGS_MISSION_SHUFFLE.Text = "Mission List Shuffle"
        '
        'SERVER_SETTINGS_MISSION_LOOP
        '
        SERVER_SETTINGS_MISSION_LOOP.BackColor = Color.Transparent
        SERVER_SETTINGS_MISSION_LOOP.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_MISSION_LOOP.Location = New Point(20, 500)
        SERVER_SETTINGS_MISSION_LOOP.Name = "SERVER_SETTINGS_MISSION_LOOP"
        SERVER_SETTINGS_MISSION_LOOP.Size = New Size(213, 22)
        SERVER_SETTINGS_MISSION_LOOP.TabIndex = 9945
        SERVER_SETTINGS_MISSION_LOOP.Text = "Mission List Loop"
        '
        'SERVER_SETTINGS_PAUSE_CLIENTS
        '
        SERVER_SETTINGS_PAUSE_CLIENTS.BackColor = Color.Transparent
        SERVER_SETTINGS_PAUSE_CLIENTS.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_PAUSE_CLIENTS.Location = New Point(20, 475)
        SERVER_SETTINGS_PAUSE_CLIENTS.Name = "SERVER_SETTINGS_PAUSE_CLIENTS"
        SERVER_SETTINGS_PAUSE_CLIENTS.Size = New Size(213, 22)
        SERVER_SETTINGS_PAUSE_CLIENTS.TabIndex = 9944
        SERVER_SETTINGS_PAUSE_CLIENTS.Text = "Pause with No Clients"
        '
        'SERVER_SETTINGS_PAUSE_LOAD
        '
        SERVER_SETTINGS_PAUSE_LOAD.BackColor = Color.Transparent
        SERVER_SETTINGS_PAUSE_LOAD.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_PAUSE_LOAD.Location = New Point(20, 450)
        SERVER_SETTINGS_PAUSE_LOAD.Name = "SERVER_SETTINGS_PAUSE_LOAD"
        SERVER_SETTINGS_PAUSE_LOAD.Size = New Size(213, 22)
        SERVER_SETTINGS_PAUSE_LOAD.TabIndex = 9943
        SERVER_SETTINGS_PAUSE_LOAD.Text = "Pause On Load"
        '
        'SERVER_SETTINGS_VOICE_ENABLED
        '
        SERVER_SETTINGS_VOICE_ENABLED.BackColor = Color.Transparent
        SERVER_SETTINGS_VOICE_ENABLED.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_VOICE_ENABLED.Location = New Point(20, 425)
        SERVER_SETTINGS_VOICE_ENABLED.Name = "SERVER_SETTINGS_VOICE_ENABLED"
        SERVER_SETTINGS_VOICE_ENABLED.Size = New Size(213, 22)
        SERVER_SETTINGS_VOICE_ENABLED.TabIndex = 9942
        SERVER_SETTINGS_VOICE_ENABLED.Text = "Server Voice Chat Enabled"
        '
        'SERVER_SETTINGS_PUBLIC
        '
        SERVER_SETTINGS_PUBLIC.BackColor = Color.Transparent
        SERVER_SETTINGS_PUBLIC.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_PUBLIC.Location = New Point(20, 400)
        SERVER_SETTINGS_PUBLIC.Name = "SERVER_SETTINGS_PUBLIC"
        SERVER_SETTINGS_PUBLIC.Size = New Size(213, 22)
        SERVER_SETTINGS_PUBLIC.TabIndex = 9941
        SERVER_SETTINGS_PUBLIC.Text = "Server is Public"
        '
        'SERVER_SETTINGS_SERVER_NAME
        '
        SERVER_SETTINGS_SERVER_NAME.BackColor = Color.Transparent
        SERVER_SETTINGS_SERVER_NAME.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_SERVER_NAME.Location = New Point(20, 55)
        SERVER_SETTINGS_SERVER_NAME.Name = "SERVER_SETTINGS_SERVER_NAME"
        SERVER_SETTINGS_SERVER_NAME.Size = New Size(213, 22)
        SERVER_SETTINGS_SERVER_NAME.TabIndex = 9951
        SERVER_SETTINGS_SERVER_NAME.Text = "Server Name"
        '
        'SERVER_SETTINGS_SERVER_DESCRIPTION
        '
        SERVER_SETTINGS_SERVER_DESCRIPTION.BackColor = Color.Transparent
        SERVER_SETTINGS_SERVER_DESCRIPTION.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_SERVER_DESCRIPTION.Location = New Point(20, 80)
        SERVER_SETTINGS_SERVER_DESCRIPTION.Name = "SERVER_SETTINGS_SERVER_DESCRIPTION"
        SERVER_SETTINGS_SERVER_DESCRIPTION.Size = New Size(213, 22)
        SERVER_SETTINGS_SERVER_DESCRIPTION.TabIndex = 9952
        SERVER_SETTINGS_SERVER_DESCRIPTION.Text = "Server Description"
        '
        'SERVER_SETTINGS_SERVER_PASSWORD
        '
        SERVER_SETTINGS_SERVER_PASSWORD.BackColor = Color.Transparent
        SERVER_SETTINGS_SERVER_PASSWORD.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_SERVER_PASSWORD.Location = New Point(20, 180)
        SERVER_SETTINGS_SERVER_PASSWORD.Name = "SERVER_SETTINGS_SERVER_PASSWORD"
        SERVER_SETTINGS_SERVER_PASSWORD.Size = New Size(213, 22)
        SERVER_SETTINGS_SERVER_PASSWORD.TabIndex = 9953
        SERVER_SETTINGS_SERVER_PASSWORD.Text = "Server Password"
        '
        'SERVER_SETTINGS_SERVER_PORT
        '
        SERVER_SETTINGS_SERVER_PORT.BackColor = Color.Transparent
        SERVER_SETTINGS_SERVER_PORT.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_SERVER_PORT.Location = New Point(20, 205)
        SERVER_SETTINGS_SERVER_PORT.Name = "SERVER_SETTINGS_SERVER_PORT"
        SERVER_SETTINGS_SERVER_PORT.Size = New Size(213, 22)
        SERVER_SETTINGS_SERVER_PORT.TabIndex = 9954
        SERVER_SETTINGS_SERVER_PORT.Text = "Server Port"
        '
        'SERVER_SETTINGS_RESUME_MODE
        '
        SERVER_SETTINGS_RESUME_MODE.BackColor = Color.Transparent
        SERVER_SETTINGS_RESUME_MODE.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_RESUME_MODE.Location = New Point(20, 230)
        SERVER_SETTINGS_RESUME_MODE.Name = "SERVER_SETTINGS_RESUME_MODE"
        SERVER_SETTINGS_RESUME_MODE.Size = New Size(213, 22)
        SERVER_SETTINGS_RESUME_MODE.TabIndex = 9955
        SERVER_SETTINGS_RESUME_MODE.Text = "Resume Mode"
        '
        'SERVER_SETTINGS_MAX_PING
        '
        SERVER_SETTINGS_MAX_PING.BackColor = Color.Transparent
        SERVER_SETTINGS_MAX_PING.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_MAX_PING.Location = New Point(350, 180)
        SERVER_SETTINGS_MAX_PING.Name = "SERVER_SETTINGS_MAX_PING"
        SERVER_SETTINGS_MAX_PING.Size = New Size(213, 22)
        SERVER_SETTINGS_MAX_PING.TabIndex = 9956
        SERVER_SETTINGS_MAX_PING.Text = "Max Ping (ms)"
        '
        'SERVER_SETTINGS_MAX_PLAYERS
        '
        SERVER_SETTINGS_MAX_PLAYERS.BackColor = Color.Transparent
        SERVER_SETTINGS_MAX_PLAYERS.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_MAX_PLAYERS.Location = New Point(350, 205)
        SERVER_SETTINGS_MAX_PLAYERS.Name = "SERVER_SETTINGS_MAX_PLAYERS"
        SERVER_SETTINGS_MAX_PLAYERS.Size = New Size(213, 22)
        SERVER_SETTINGS_MAX_PLAYERS.TabIndex = 9957
        SERVER_SETTINGS_MAX_PLAYERS.Text = "Max Players"
        '
        'SERVER_SETTINGS_WRITE_FOLDER
        '
        SERVER_SETTINGS_WRITE_FOLDER.BackColor = Color.Transparent
        SERVER_SETTINGS_WRITE_FOLDER.Font = New Font("Segoe UI", 10.0!)
        SERVER_SETTINGS_WRITE_FOLDER.Location = New Point(465, 315)
        SERVER_SETTINGS_WRITE_FOLDER.Name = "SERVER_SETTINGS_WRITE_FOLDER"
        SERVER_SETTINGS_WRITE_FOLDER.Size = New Size(340, 62)
        SERVER_SETTINGS_WRITE_FOLDER.TabIndex = 9962
        SERVER_SETTINGS_WRITE_FOLDER.Text = "Custom Write Folder (Default is Off)" & vbCrLf & "* For running multiple instances" & vbCrLf & "* Disables any saved fames folder app settings." & vbCrLf
        '
        'TAB_CONTROL_MAIN_APP_SETTINGS
        '
        TAB_CONTROL_MAIN_APP_SETTINGS.BaseColor = Color.White
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_OPACITY_VALUE_LABEL)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_EXTAPP_MANAGEMENT_HEADER)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(APP_SETTINGS_MANAGE_EXT_APPS_BUTTON)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_HIDE_LOG)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_OPACITY_TRACKBAR)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_AUTOSCAN)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_AUTOSCAN_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_MANAGEMENT_HEADER)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_SCAN_HEADER)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_PROMPTS_HEADER)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_WINDOW_HEADER)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_THEME_HEADER)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_USER_PROFILE_PATH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_USER_PROFILE)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_UPDATE)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_COMPARE)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_UNCHECK)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_DEEPSCAN)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_PRESET_PROMPT)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_MODS_PROMPT)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_NOTIFICATIONS)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_HIDE)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_SYSTRAY)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_MINIMIZED)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_LAST_POSITION)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_TAB_STYLE)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_THEME)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(MetroSetSwitch_TEST_BUTTONS)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_THEME_HEX_CODE_EXPORT)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_THEME_HEX_CODE_MASTER)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_COMPARE_PROMPT_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_COMPARE_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_USER_LOCATION_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_TAB_STYLE_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_MIN_TO_TRAY_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_DEEPSCAN_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_UserP_CUSTOM_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_USERMODS_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_CHECKAPPUPDATE_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_NOTIFICATIONS_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_RESTORE_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_STARTUP_SWITCH)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_UserP_CUST_FOLDER_BUTTON)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_THEME_APPLY)
        TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(SETTINGS_APP_OPACITY)
        TAB_CONTROL_MAIN_APP_SETTINGS.Font = Nothing
        TAB_CONTROL_MAIN_APP_SETTINGS.ImageIndex = 0
        TAB_CONTROL_MAIN_APP_SETTINGS.ImageKey = Nothing
        TAB_CONTROL_MAIN_APP_SETTINGS.IsDerivedStyle = True
        TAB_CONTROL_MAIN_APP_SETTINGS.Location = New Point(4, 42)
        TAB_CONTROL_MAIN_APP_SETTINGS.Name = "TAB_CONTROL_MAIN_APP_SETTINGS"
        TAB_CONTROL_MAIN_APP_SETTINGS.Size = New Size(1234, 666)
        TAB_CONTROL_MAIN_APP_SETTINGS.Style = MetroSet_UI.Enums.Style.Light
        TAB_CONTROL_MAIN_APP_SETTINGS.StyleManager = STYLE_MANAGER_MAIN
        TAB_CONTROL_MAIN_APP_SETTINGS.TabIndex = 5
        TAB_CONTROL_MAIN_APP_SETTINGS.Text = "App Settings"
        TAB_CONTROL_MAIN_APP_SETTINGS.ThemeAuthor = "Narwin"
        TAB_CONTROL_MAIN_APP_SETTINGS.ThemeName = "MetroLight"
        TAB_CONTROL_MAIN_APP_SETTINGS.ToolTipText = Nothing
        '
        'SETTINGS_APP_OPACITY_VALUE_LABEL
        '
        SETTINGS_APP_OPACITY_VALUE_LABEL.BackColor = Color.Transparent
        SETTINGS_APP_OPACITY_VALUE_LABEL.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_OPACITY_VALUE_LABEL.Location = New Point(396, 76)
        SETTINGS_APP_OPACITY_VALUE_LABEL.Name = "SETTINGS_APP_OPACITY_VALUE_LABEL"
        SETTINGS_APP_OPACITY_VALUE_LABEL.Size = New Size(316, 18)
        SETTINGS_APP_OPACITY_VALUE_LABEL.TabIndex = 9954
        SETTINGS_APP_OPACITY_VALUE_LABEL.Text = "OPACITY VALUE %"
        '
        'SETTINGS_EXTAPP_MANAGEMENT_HEADER
        '
        SETTINGS_EXTAPP_MANAGEMENT_HEADER.BackColor = Color.Transparent
        SETTINGS_EXTAPP_MANAGEMENT_HEADER.Font = New Font("Segoe UI", 9.75!, CType((FontStyle.Bold Or FontStyle.Underline), FontStyle), GraphicsUnit.Point, CByte(0))
        SETTINGS_EXTAPP_MANAGEMENT_HEADER.Location = New Point(0, 585)
        SETTINGS_EXTAPP_MANAGEMENT_HEADER.Name = "SETTINGS_EXTAPP_MANAGEMENT_HEADER"
        SETTINGS_EXTAPP_MANAGEMENT_HEADER.Size = New Size(326, 20)
        SETTINGS_EXTAPP_MANAGEMENT_HEADER.TabIndex = 9953
        SETTINGS_EXTAPP_MANAGEMENT_HEADER.Text = "External application settings"
        '
        'APP_SETTINGS_MANAGE_EXT_APPS_BUTTON
        '
        APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.BackgroundImageLayout = ImageLayout.Stretch
        APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.Cursor = Cursors.Hand
        APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.FlatStyle = FlatStyle.Flat
        APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.Font = New Font("Segoe UI", 9.0!)
        APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.ForeColor = Color.Black
        APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.Location = New Point(14, 607)
        APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.Name = "APP_SETTINGS_MANAGE_EXT_APPS_BUTTON"
        APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.Size = New Size(215, 24)
        APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.TabIndex = 9952
        APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.Text = "MANAGE EXTERNAL APPLICATIONS"
        APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.TextAlign = ContentAlignment.MiddleLeft
        TOOLTIPS_MAIN.SetToolTip(APP_SETTINGS_MANAGE_EXT_APPS_BUTTON, "Manage external applications.")
        APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.UseVisualStyleBackColor = True
        '
        'SETTINGS_HIDE_LOG
        '
        SETTINGS_HIDE_LOG.BackColor = Color.Transparent
        SETTINGS_HIDE_LOG.BackgroundColor = Color.Empty
        SETTINGS_HIDE_LOG.BorderColor = Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        SETTINGS_HIDE_LOG.CheckColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SETTINGS_HIDE_LOG.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        SETTINGS_HIDE_LOG.Cursor = Cursors.Hand
        SETTINGS_HIDE_LOG.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SETTINGS_HIDE_LOG.DisabledCheckColor = Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SETTINGS_HIDE_LOG.DisabledUnCheckColor = Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SETTINGS_HIDE_LOG.IsDerivedStyle = True
        SETTINGS_HIDE_LOG.Location = New Point(414, 338)
        SETTINGS_HIDE_LOG.Name = "SETTINGS_HIDE_LOG"
        SETTINGS_HIDE_LOG.Size = New Size(58, 22)
        SETTINGS_HIDE_LOG.Style = MetroSet_UI.Enums.Style.Light
        SETTINGS_HIDE_LOG.StyleManager = STYLE_MANAGER_MAIN
        SETTINGS_HIDE_LOG.Switched = False
        SETTINGS_HIDE_LOG.SymbolColor = Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        SETTINGS_HIDE_LOG.TabIndex = 9951
        SETTINGS_HIDE_LOG.ThemeAuthor = "Narwin"
        SETTINGS_HIDE_LOG.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(SETTINGS_HIDE_LOG, "Hide Log Console (WIP / Testing, To Be removed after testing)")
        SETTINGS_HIDE_LOG.UnCheckColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        SETTINGS_HIDE_LOG.Visible = False
        '
        'SETTINGS_APP_OPACITY_TRACKBAR
        '
        SETTINGS_APP_OPACITY_TRACKBAR.BackgroundColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SETTINGS_APP_OPACITY_TRACKBAR.Cursor = Cursors.Hand
        SETTINGS_APP_OPACITY_TRACKBAR.DisabledBackColor = Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        SETTINGS_APP_OPACITY_TRACKBAR.DisabledBorderColor = Color.Empty
        SETTINGS_APP_OPACITY_TRACKBAR.DisabledHandlerColor = Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        SETTINGS_APP_OPACITY_TRACKBAR.DisabledValueColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SETTINGS_APP_OPACITY_TRACKBAR.HandlerColor = Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        SETTINGS_APP_OPACITY_TRACKBAR.IsDerivedStyle = True
        SETTINGS_APP_OPACITY_TRACKBAR.Location = New Point(145, 78)
        SETTINGS_APP_OPACITY_TRACKBAR.Maximum = 100
        SETTINGS_APP_OPACITY_TRACKBAR.Minimum = 0
        SETTINGS_APP_OPACITY_TRACKBAR.Name = "SETTINGS_APP_OPACITY_TRACKBAR"
        SETTINGS_APP_OPACITY_TRACKBAR.Size = New Size(245, 16)
        SETTINGS_APP_OPACITY_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        SETTINGS_APP_OPACITY_TRACKBAR.StyleManager = STYLE_MANAGER_MAIN
        SETTINGS_APP_OPACITY_TRACKBAR.TabIndex = 9949
        SETTINGS_APP_OPACITY_TRACKBAR.Text = "MetroSetTrackBar1"
        SETTINGS_APP_OPACITY_TRACKBAR.ThemeAuthor = "Narwin"
        SETTINGS_APP_OPACITY_TRACKBAR.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(SETTINGS_APP_OPACITY_TRACKBAR, "Temporarily adjust application opacity.")
        SETTINGS_APP_OPACITY_TRACKBAR.Value = 100
        SETTINGS_APP_OPACITY_TRACKBAR.ValueColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'SETTINGS_APP_AUTOSCAN
        '
        SETTINGS_APP_AUTOSCAN.BackColor = Color.Transparent
        SETTINGS_APP_AUTOSCAN.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_AUTOSCAN.Location = New Point(10, 340)
        SETTINGS_APP_AUTOSCAN.Name = "SETTINGS_APP_AUTOSCAN"
        SETTINGS_APP_AUTOSCAN.Size = New Size(316, 18)
        SETTINGS_APP_AUTOSCAN.TabIndex = 9948
        SETTINGS_APP_AUTOSCAN.Text = "Auto scan when selecting a build (Default is on)"
        '
        'SETTINGS_AUTOSCAN_SWITCH
        '
        SETTINGS_AUTOSCAN_SWITCH.BackColor = Color.Transparent
        SETTINGS_AUTOSCAN_SWITCH.BackgroundColor = Color.Empty
        SETTINGS_AUTOSCAN_SWITCH.BorderColor = Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        SETTINGS_AUTOSCAN_SWITCH.CheckColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SETTINGS_AUTOSCAN_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Checked
        SETTINGS_AUTOSCAN_SWITCH.Cursor = Cursors.Hand
        SETTINGS_AUTOSCAN_SWITCH.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SETTINGS_AUTOSCAN_SWITCH.DisabledCheckColor = Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        SETTINGS_AUTOSCAN_SWITCH.DisabledUnCheckColor = Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        SETTINGS_AUTOSCAN_SWITCH.IsDerivedStyle = True
        SETTINGS_AUTOSCAN_SWITCH.Location = New Point(332, 338)
        SETTINGS_AUTOSCAN_SWITCH.Name = "SETTINGS_AUTOSCAN_SWITCH"
        SETTINGS_AUTOSCAN_SWITCH.Size = New Size(58, 22)
        SETTINGS_AUTOSCAN_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        SETTINGS_AUTOSCAN_SWITCH.StyleManager = STYLE_MANAGER_MAIN
        SETTINGS_AUTOSCAN_SWITCH.Switched = True
        SETTINGS_AUTOSCAN_SWITCH.SymbolColor = Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        SETTINGS_AUTOSCAN_SWITCH.TabIndex = 9947
        SETTINGS_AUTOSCAN_SWITCH.ThemeAuthor = "Narwin"
        SETTINGS_AUTOSCAN_SWITCH.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(SETTINGS_AUTOSCAN_SWITCH, "Automatically Scan Modules, Selected Preset and Logbook Data when switching builds.")
        SETTINGS_AUTOSCAN_SWITCH.UnCheckColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_APP_MANAGEMENT_HEADER
        '
        SETTINGS_APP_MANAGEMENT_HEADER.BackColor = Color.Transparent
        SETTINGS_APP_MANAGEMENT_HEADER.Font = New Font("Segoe UI", 9.75!, CType((FontStyle.Bold Or FontStyle.Underline), FontStyle), GraphicsUnit.Point, CByte(0))
        SETTINGS_APP_MANAGEMENT_HEADER.Location = New Point(0, 441)
        SETTINGS_APP_MANAGEMENT_HEADER.Name = "SETTINGS_APP_MANAGEMENT_HEADER"
        SETTINGS_APP_MANAGEMENT_HEADER.Size = New Size(326, 20)
        SETTINGS_APP_MANAGEMENT_HEADER.TabIndex = 9937
        SETTINGS_APP_MANAGEMENT_HEADER.Text = "Application user profile / update settings"
        '
        'SETTINGS_APP_SCAN_HEADER
        '
        SETTINGS_APP_SCAN_HEADER.BackColor = Color.Transparent
        SETTINGS_APP_SCAN_HEADER.Font = New Font("Segoe UI", 9.75!, CType((FontStyle.Bold Or FontStyle.Underline), FontStyle), GraphicsUnit.Point, CByte(0))
        SETTINGS_APP_SCAN_HEADER.Location = New Point(0, 319)
        SETTINGS_APP_SCAN_HEADER.Name = "SETTINGS_APP_SCAN_HEADER"
        SETTINGS_APP_SCAN_HEADER.Size = New Size(326, 20)
        SETTINGS_APP_SCAN_HEADER.TabIndex = 9936
        SETTINGS_APP_SCAN_HEADER.Text = "Application build / module scan settings"
        '
        'SETTINGS_APP_PROMPTS_HEADER
        '
        SETTINGS_APP_PROMPTS_HEADER.BackColor = Color.Transparent
        SETTINGS_APP_PROMPTS_HEADER.Font = New Font("Segoe UI", 9.75!, CType((FontStyle.Bold Or FontStyle.Underline), FontStyle), GraphicsUnit.Point, CByte(0))
        SETTINGS_APP_PROMPTS_HEADER.Location = New Point(0, 222)
        SETTINGS_APP_PROMPTS_HEADER.Name = "SETTINGS_APP_PROMPTS_HEADER"
        SETTINGS_APP_PROMPTS_HEADER.Size = New Size(326, 20)
        SETTINGS_APP_PROMPTS_HEADER.TabIndex = 9935
        SETTINGS_APP_PROMPTS_HEADER.Text = "Application prompt / notification settings"
        '
        'SETTINGS_APP_WINDOW_HEADER
        '
        SETTINGS_APP_WINDOW_HEADER.BackColor = Color.Transparent
        SETTINGS_APP_WINDOW_HEADER.Font = New Font("Segoe UI", 9.75!, CType((FontStyle.Bold Or FontStyle.Underline), FontStyle), GraphicsUnit.Point, CByte(0))
        SETTINGS_APP_WINDOW_HEADER.Location = New Point(0, 99)
        SETTINGS_APP_WINDOW_HEADER.Name = "SETTINGS_APP_WINDOW_HEADER"
        SETTINGS_APP_WINDOW_HEADER.Size = New Size(326, 20)
        SETTINGS_APP_WINDOW_HEADER.TabIndex = 9934
        SETTINGS_APP_WINDOW_HEADER.Text = "Application window settings"
        '
        'SETTINGS_APP_THEME_HEADER
        '
        SETTINGS_APP_THEME_HEADER.BackColor = Color.Transparent
        SETTINGS_APP_THEME_HEADER.Font = New Font("Segoe UI", 9.75!, CType((FontStyle.Bold Or FontStyle.Underline), FontStyle), GraphicsUnit.Point, CByte(0))
        SETTINGS_APP_THEME_HEADER.Location = New Point(0, 0)
        SETTINGS_APP_THEME_HEADER.Name = "SETTINGS_APP_THEME_HEADER"
        SETTINGS_APP_THEME_HEADER.Size = New Size(326, 20)
        SETTINGS_APP_THEME_HEADER.TabIndex = 9933
        SETTINGS_APP_THEME_HEADER.Text = "Application theme settings"
        '
        'SETTINGS_USER_PROFILE_PATH
        '
        SETTINGS_USER_PROFILE_PATH.BackColor = Color.Transparent
        SETTINGS_USER_PROFILE_PATH.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_USER_PROFILE_PATH.Location = New Point(10, 542)
        SETTINGS_USER_PROFILE_PATH.Name = "SETTINGS_USER_PROFILE_PATH"
        SETTINGS_USER_PROFILE_PATH.Size = New Size(500, 40)
        SETTINGS_USER_PROFILE_PATH.TabIndex = 9932
        SETTINGS_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
        '
        'SETTINGS_APP_USER_PROFILE
        '
        SETTINGS_APP_USER_PROFILE.BackColor = Color.Transparent
        SETTINGS_APP_USER_PROFILE.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_USER_PROFILE.Location = New Point(10, 489)
        SETTINGS_APP_USER_PROFILE.Name = "SETTINGS_APP_USER_PROFILE"
        SETTINGS_APP_USER_PROFILE.Size = New Size(316, 18)
        SETTINGS_APP_USER_PROFILE.TabIndex = 9931
        SETTINGS_APP_USER_PROFILE.Text = "Use custom user profile folder (Default is off)"
        '
        'SETTINGS_APP_UPDATE
        '
        SETTINGS_APP_UPDATE.BackColor = Color.Transparent
        SETTINGS_APP_UPDATE.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_UPDATE.Location = New Point(10, 463)
        SETTINGS_APP_UPDATE.Name = "SETTINGS_APP_UPDATE"
        SETTINGS_APP_UPDATE.Size = New Size(316, 18)
        SETTINGS_APP_UPDATE.TabIndex = 9930
        SETTINGS_APP_UPDATE.Text = "Application auto-update (Disabled)"
        '
        'SETTINGS_APP_COMPARE
        '
        SETTINGS_APP_COMPARE.BackColor = Color.Transparent
        SETTINGS_APP_COMPARE.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_COMPARE.Location = New Point(10, 418)
        SETTINGS_APP_COMPARE.Name = "SETTINGS_APP_COMPARE"
        SETTINGS_APP_COMPARE.Size = New Size(316, 18)
        SETTINGS_APP_COMPARE.TabIndex = 9929
        SETTINGS_APP_COMPARE.Text = "Write Compare.lua when leaving preset editor"
        '
        'SETTINGS_APP_UNCHECK
        '
        SETTINGS_APP_UNCHECK.BackColor = Color.Transparent
        SETTINGS_APP_UNCHECK.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_UNCHECK.Location = New Point(10, 392)
        SETTINGS_APP_UNCHECK.Name = "SETTINGS_APP_UNCHECK"
        SETTINGS_APP_UNCHECK.Size = New Size(316, 18)
        SETTINGS_APP_UNCHECK.TabIndex = 9928
        SETTINGS_APP_UNCHECK.Text = "Uncheck modules after update (Default is off)"
        '
        'SETTINGS_APP_DEEPSCAN
        '
        SETTINGS_APP_DEEPSCAN.BackColor = Color.Transparent
        SETTINGS_APP_DEEPSCAN.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_DEEPSCAN.Location = New Point(10, 366)
        SETTINGS_APP_DEEPSCAN.Name = "SETTINGS_APP_DEEPSCAN"
        SETTINGS_APP_DEEPSCAN.Size = New Size(316, 18)
        SETTINGS_APP_DEEPSCAN.TabIndex = 9927
        SETTINGS_APP_DEEPSCAN.Text = "Deep scan modules for folder size (Default is off)"
        '
        'SETTINGS_APP_PRESET_PROMPT
        '
        SETTINGS_APP_PRESET_PROMPT.BackColor = Color.Transparent
        SETTINGS_APP_PRESET_PROMPT.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_PRESET_PROMPT.Location = New Point(10, 296)
        SETTINGS_APP_PRESET_PROMPT.Name = "SETTINGS_APP_PRESET_PROMPT"
        SETTINGS_APP_PRESET_PROMPT.Size = New Size(316, 18)
        SETTINGS_APP_PRESET_PROMPT.TabIndex = 9926
        SETTINGS_APP_PRESET_PROMPT.Text = "Prompt for preset changes (Default is on)"
        '
        'SETTINGS_APP_MODS_PROMPT
        '
        SETTINGS_APP_MODS_PROMPT.BackColor = Color.Transparent
        SETTINGS_APP_MODS_PROMPT.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_MODS_PROMPT.Location = New Point(10, 270)
        SETTINGS_APP_MODS_PROMPT.Name = "SETTINGS_APP_MODS_PROMPT"
        SETTINGS_APP_MODS_PROMPT.Size = New Size(316, 18)
        SETTINGS_APP_MODS_PROMPT.TabIndex = 9925
        SETTINGS_APP_MODS_PROMPT.Text = "Prompt to remove mods (Default is off)"
        '
        'SETTINGS_APP_NOTIFICATIONS
        '
        SETTINGS_APP_NOTIFICATIONS.BackColor = Color.Transparent
        SETTINGS_APP_NOTIFICATIONS.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_NOTIFICATIONS.Location = New Point(10, 244)
        SETTINGS_APP_NOTIFICATIONS.Name = "SETTINGS_APP_NOTIFICATIONS"
        SETTINGS_APP_NOTIFICATIONS.Size = New Size(316, 18)
        SETTINGS_APP_NOTIFICATIONS.TabIndex = 9924
        SETTINGS_APP_NOTIFICATIONS.Text = "Windows notifications (Default is off)"
        '
        'SETTINGS_APP_HIDE
        '
        SETTINGS_APP_HIDE.BackColor = Color.Transparent
        SETTINGS_APP_HIDE.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_HIDE.Location = New Point(10, 199)
        SETTINGS_APP_HIDE.Name = "SETTINGS_APP_HIDE"
        SETTINGS_APP_HIDE.Size = New Size(316, 18)
        SETTINGS_APP_HIDE.TabIndex = 9923
        SETTINGS_APP_HIDE.Text = "Hide app while sim is active (Default is off)"
        '
        'SETTINGS_APP_SYSTRAY
        '
        SETTINGS_APP_SYSTRAY.BackColor = Color.Transparent
        SETTINGS_APP_SYSTRAY.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_SYSTRAY.Location = New Point(10, 173)
        SETTINGS_APP_SYSTRAY.Name = "SETTINGS_APP_SYSTRAY"
        SETTINGS_APP_SYSTRAY.Size = New Size(316, 18)
        SETTINGS_APP_SYSTRAY.TabIndex = 9922
        SETTINGS_APP_SYSTRAY.Text = "Minimize app to system tray (Default is off)"
        '
        'SETTINGS_APP_MINIMIZED
        '
        SETTINGS_APP_MINIMIZED.BackColor = Color.Transparent
        SETTINGS_APP_MINIMIZED.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_MINIMIZED.Location = New Point(10, 147)
        SETTINGS_APP_MINIMIZED.Name = "SETTINGS_APP_MINIMIZED"
        SETTINGS_APP_MINIMIZED.Size = New Size(316, 18)
        SETTINGS_APP_MINIMIZED.TabIndex = 9921
        SETTINGS_APP_MINIMIZED.Text = "Start app minimized (Default is off)"
        '
        'SETTINGS_LAST_POSITION
        '
        SETTINGS_LAST_POSITION.BackColor = Color.Transparent
        SETTINGS_LAST_POSITION.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_LAST_POSITION.Location = New Point(10, 121)
        SETTINGS_LAST_POSITION.Name = "SETTINGS_LAST_POSITION"
        SETTINGS_LAST_POSITION.Size = New Size(316, 18)
        SETTINGS_LAST_POSITION.TabIndex = 9920
        SETTINGS_LAST_POSITION.Text = "Open app in last known position (Default is off)"
        '
        'SETTINGS_TAB_STYLE
        '
        SETTINGS_TAB_STYLE.BackColor = Color.Transparent
        SETTINGS_TAB_STYLE.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_TAB_STYLE.Location = New Point(10, 49)
        SETTINGS_TAB_STYLE.Name = "SETTINGS_TAB_STYLE"
        SETTINGS_TAB_STYLE.Size = New Size(316, 18)
        SETTINGS_TAB_STYLE.TabIndex = 9919
        SETTINGS_TAB_STYLE.Text = "Use Theme alternate Tab Style (Default is off)"
        '
        'SETTINGS_APP_THEME
        '
        SETTINGS_APP_THEME.BackColor = Color.Transparent
        SETTINGS_APP_THEME.Font = New Font("Segoe UI", 10.0!)
        SETTINGS_APP_THEME.Location = New Point(10, 22)
        SETTINGS_APP_THEME.Name = "SETTINGS_APP_THEME"
        SETTINGS_APP_THEME.Size = New Size(316, 18)
        SETTINGS_APP_THEME.TabIndex = 9918
        SETTINGS_APP_THEME.Text = "Application Theme: "
        '
        'MetroSetSwitch_TEST_BUTTONS
        '
        MetroSetSwitch_TEST_BUTTONS.BackColor = Color.Transparent
        MetroSetSwitch_TEST_BUTTONS.BackgroundColor = Color.Transparent
        MetroSetSwitch_TEST_BUTTONS.BorderColor = Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        MetroSetSwitch_TEST_BUTTONS.CheckColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetSwitch_TEST_BUTTONS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetSwitch_TEST_BUTTONS.Cursor = Cursors.Hand
        MetroSetSwitch_TEST_BUTTONS.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetSwitch_TEST_BUTTONS.DisabledCheckColor = Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetSwitch_TEST_BUTTONS.DisabledUnCheckColor = Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetSwitch_TEST_BUTTONS.Font = New Font("Segoe UI", 7.0!)
        MetroSetSwitch_TEST_BUTTONS.IsDerivedStyle = True
        MetroSetSwitch_TEST_BUTTONS.Location = New Point(399, 47)
        MetroSetSwitch_TEST_BUTTONS.Name = "MetroSetSwitch_TEST_BUTTONS"
        MetroSetSwitch_TEST_BUTTONS.Size = New Size(58, 22)
        MetroSetSwitch_TEST_BUTTONS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetSwitch_TEST_BUTTONS.StyleManager = STYLE_MANAGER_MAIN
        MetroSetSwitch_TEST_BUTTONS.Switched = False
        MetroSetSwitch_TEST_BUTTONS.SymbolColor = Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        MetroSetSwitch_TEST_BUTTONS.TabIndex = 9917
        MetroSetSwitch_TEST_BUTTONS.ThemeAuthor = "Narwin"
        MetroSetSwitch_TEST_BUTTONS.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(MetroSetSwitch_TEST_BUTTONS, "Use Secondary Tab Visual Style")
        MetroSetSwitch_TEST_BUTTONS.UnCheckColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetSwitch_TEST_BUTTONS.Visible = False
        '
        'SETTINGS_THEME_HEX_CODE_EXPORT
        '
        SETTINGS_THEME_HEX_CODE_EXPORT.Font = New Font("Segoe UI", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SETTINGS_THEME_HEX_CODE_EXPORT.Location = New Point(1213, 639)
        SETTINGS_THEME_HEX_CODE_EXPORT.Multiline = True
        SETTINGS_THEME_HEX_CODE_EXPORT.Name = "SETTINGS_THEME_HEX_CODE_EXPORT"
        SETTINGS_THEME_HEX_CODE_EXPORT.Size = New Size(20, 24)
        SETTINGS_THEME_HEX_CODE_EXPORT.TabIndex = 5100
        SETTINGS_THEME_HEX_CODE_EXPORT.Text = "<MetroSetTheme>" & vbCrLf & "  <Theme>" & vbCrLf & "    <Name>TELDEVIK Theme</Name>" & vbCrLf & "    <Author>TELDEVIK</Author>" & vbCrLf & "  </Theme>" & vbCrLf & "  <TabControl>" & vbCrLf & "    <ForeColor>MASTER_COLOR</ForeColor>" & vbCrLf & "  </TabControl>" & vbCrLf & "</MetroSetTheme>" & vbCrLf
        SETTINGS_THEME_HEX_CODE_EXPORT.Visible = False
        '
        'SETTINGS_THEME_HEX_CODE_MASTER
        '
        SETTINGS_THEME_HEX_CODE_MASTER.Font = New Font("Segoe UI", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SETTINGS_THEME_HEX_CODE_MASTER.Location = New Point(1188, 639)
        SETTINGS_THEME_HEX_CODE_MASTER.Multiline = True
        SETTINGS_THEME_HEX_CODE_MASTER.Name = "SETTINGS_THEME_HEX_CODE_MASTER"
        SETTINGS_THEME_HEX_CODE_MASTER.Size = New Size(20, 24)
        SETTINGS_THEME_HEX_CODE_MASTER.TabIndex = 5099
        SETTINGS_THEME_HEX_CODE_MASTER.Text = "<MetroSetTheme>" & vbCrLf & "  <Theme>" & vbCrLf & "    <Name>TELDEVIK_THEME</Name>" & vbCrLf & "    <Author>TELDEVIK</Author>" & vbCrLf & "  </Theme>" & vbCrLf & "  <TabControl>" & vbCrLf & "    <ForeColor>MASTER_COLOR</ForeColor>" & vbCrLf & "  </TabControl>" & vbCrLf & "</MetroSetTheme>" & vbCrLf
        SETTINGS_THEME_HEX_CODE_MASTER.Visible = False
        '
        'SETTINGS_COMPARE_PROMPT_SWITCH
        '
        SETTINGS_COMPARE_PROMPT_SWITCH.BackColor = Color.Transparent
    End Sub

End Class
