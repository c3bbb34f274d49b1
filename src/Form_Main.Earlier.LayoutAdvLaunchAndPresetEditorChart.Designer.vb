Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart43()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Dim ChartArea13 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend13 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Me.MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B.Location = New System.Drawing.Point(29, 386)
        Me.MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B.Name = "MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B"
        Me.MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B.Size = New System.Drawing.Size(285, 16)
        Me.MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B.TabIndex = 4529
        Me.MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B.Text = "Enter Custom Branch"
        Me.MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS
        '
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.PANELTEXTBOX_ADVLAUNCH_ARGS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.Button_MANAGE_EXT_APPS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetSwitch_EXTAPPS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_EXTAPPS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.Button_SCRIPTS_BACKUP)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.Button_SCRIPTS_SAVE)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.Button_AUTOEXEC_BACKUP)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.Button_AUTOEXEC_SAVE)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetLabel_VR)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetComboBox_RENDER_API)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_VRAPI)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetLabel_AUTOEXEC)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetLabel_SCRIPTS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetLabel_ARGUMENTS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetSwitch_LAUNCH_PARAMS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetLabel_LAUNCH_PARAMS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetSwitch_LAUNCH_AUTOEXEC)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetLabel_LAUNCH_AUTOEXEC)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetSwitch_LAUNCH_SCRIPTS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.MetroSetLabel_LAUNCH_SCRIPTS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Font = Nothing
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Name = "TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS"
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Size = New System.Drawing.Size(1236, 666)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.TabIndex = 9
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Text = "Advanced Launcher Options"
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.ToolTipText = Nothing
        '
        'PANELTEXTBOX_ADVLAUNCH_AUTOEXEC
        '
        Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.Controls.Add(Me.TextBox_LAUNCH_AUTOEXEC)
        Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.Location = New System.Drawing.Point(25, 467)
        Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.Name = "PANELTEXTBOX_ADVLAUNCH_AUTOEXEC"
        Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.Size = New System.Drawing.Size(650, 125)
        Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.TabIndex = 9916
        '
        'TextBox_LAUNCH_AUTOEXEC
        '
        Me.TextBox_LAUNCH_AUTOEXEC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_LAUNCH_AUTOEXEC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_LAUNCH_AUTOEXEC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TextBox_LAUNCH_AUTOEXEC.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_LAUNCH_AUTOEXEC.MaxLength = 1000
        Me.TextBox_LAUNCH_AUTOEXEC.Multiline = True
        Me.TextBox_LAUNCH_AUTOEXEC.Name = "TextBox_LAUNCH_AUTOEXEC"
        Me.TextBox_LAUNCH_AUTOEXEC.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox_LAUNCH_AUTOEXEC.Size = New System.Drawing.Size(648, 123)
        Me.TextBox_LAUNCH_AUTOEXEC.TabIndex = 4606
        Me.ToolTip1.SetToolTip(Me.TextBox_LAUNCH_AUTOEXEC, resources.GetString("TextBox_LAUNCH_AUTOEXEC.ToolTip"))
        '
        'PANELTEXTBOX_ADVLAUNCH_SCRIPTS
        '
        Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS.Controls.Add(Me.TextBox_LAUNCH_SCRIPTS)
        Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS.Location = New System.Drawing.Point(25, 267)
        Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS.Name = "PANELTEXTBOX_ADVLAUNCH_SCRIPTS"
        Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS.Size = New System.Drawing.Size(650, 125)
        Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS.TabIndex = 9915
        '
        'TextBox_LAUNCH_SCRIPTS
        '
        Me.TextBox_LAUNCH_SCRIPTS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_LAUNCH_SCRIPTS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_LAUNCH_SCRIPTS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TextBox_LAUNCH_SCRIPTS.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_LAUNCH_SCRIPTS.MaxLength = 5000
        Me.TextBox_LAUNCH_SCRIPTS.Multiline = True
        Me.TextBox_LAUNCH_SCRIPTS.Name = "TextBox_LAUNCH_SCRIPTS"
        Me.TextBox_LAUNCH_SCRIPTS.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox_LAUNCH_SCRIPTS.Size = New System.Drawing.Size(648, 123)
        Me.TextBox_LAUNCH_SCRIPTS.TabIndex = 4604
        Me.ToolTip1.SetToolTip(Me.TextBox_LAUNCH_SCRIPTS, "Enter Scripts here, ie:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "@echo off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cd C:\Program Files\Notepad++\""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start notepad++.exe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "exit")
        '
        'PANELTEXTBOX_ADVLAUNCH_ARGS
        '
        Me.PANELTEXTBOX_ADVLAUNCH_ARGS.Controls.Add(Me.TextBox_LAUNCH_PARAMS)
        Me.PANELTEXTBOX_ADVLAUNCH_ARGS.Location = New System.Drawing.Point(25, 157)
        Me.PANELTEXTBOX_ADVLAUNCH_ARGS.Name = "PANELTEXTBOX_ADVLAUNCH_ARGS"
        Me.PANELTEXTBOX_ADVLAUNCH_ARGS.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_ADVLAUNCH_ARGS.Size = New System.Drawing.Size(650, 22)
        Me.PANELTEXTBOX_ADVLAUNCH_ARGS.TabIndex = 9914
        '
        'TextBox_LAUNCH_PARAMS
        '
        Me.TextBox_LAUNCH_PARAMS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_LAUNCH_PARAMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_LAUNCH_PARAMS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TextBox_LAUNCH_PARAMS.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_LAUNCH_PARAMS.MaxLength = 250
        Me.TextBox_LAUNCH_PARAMS.Multiline = True
        Me.TextBox_LAUNCH_PARAMS.Name = "TextBox_LAUNCH_PARAMS"
        Me.TextBox_LAUNCH_PARAMS.Size = New System.Drawing.Size(648, 20)
        Me.TextBox_LAUNCH_PARAMS.TabIndex = 4602
        Me.ToolTip1.SetToolTip(Me.TextBox_LAUNCH_PARAMS, "Custom Launch Arguments, separated by space (ie: --norender --webgui --force_disa" &
        "ble_VR)")
        '
        'Button_MANAGE_EXT_APPS
        '
        Me.Button_MANAGE_EXT_APPS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANAGE_EXT_APPS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANAGE_EXT_APPS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANAGE_EXT_APPS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_MANAGE_EXT_APPS.ForeColor = System.Drawing.Color.Black
        Me.Button_MANAGE_EXT_APPS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANAGE_EXT_APPS.Location = New System.Drawing.Point(293, 6)
        Me.Button_MANAGE_EXT_APPS.Name = "Button_MANAGE_EXT_APPS"
        Me.Button_MANAGE_EXT_APPS.Size = New System.Drawing.Size(176, 22)
        Me.Button_MANAGE_EXT_APPS.TabIndex = 5012
        Me.Button_MANAGE_EXT_APPS.Text = "MANAGE EXTERNAL APPS"
        Me.Button_MANAGE_EXT_APPS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANAGE_EXT_APPS, "Manage Modules")
        Me.Button_MANAGE_EXT_APPS.UseCompatibleTextRendering = True
        Me.Button_MANAGE_EXT_APPS.UseVisualStyleBackColor = True
        '
        'MetroSetSwitch_EXTAPPS
        '
        Me.MetroSetSwitch_EXTAPPS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_EXTAPPS.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_EXTAPPS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_EXTAPPS.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_EXTAPPS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_EXTAPPS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_EXTAPPS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_EXTAPPS.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_EXTAPPS.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_EXTAPPS.IsDerivedStyle = True
        Me.MetroSetSwitch_EXTAPPS.Location = New System.Drawing.Point(229, 6)
        Me.MetroSetSwitch_EXTAPPS.Name = "MetroSetSwitch_EXTAPPS"
        Me.MetroSetSwitch_EXTAPPS.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_EXTAPPS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_EXTAPPS.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_EXTAPPS.Switched = False
        Me.MetroSetSwitch_EXTAPPS.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_EXTAPPS.TabIndex = 5011
        Me.MetroSetSwitch_EXTAPPS.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_EXTAPPS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_EXTAPPS, "Launch External Apps w/ Sim Launch")
        Me.MetroSetSwitch_EXTAPPS.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_APPSETTINGS_EXTAPPS
        '
        Me.MetroSetLabel_APPSETTINGS_EXTAPPS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_APPSETTINGS_EXTAPPS.IsDerivedStyle = True
        Me.MetroSetLabel_APPSETTINGS_EXTAPPS.Location = New System.Drawing.Point(25, 8)
        Me.MetroSetLabel_APPSETTINGS_EXTAPPS.Name = "MetroSetLabel_APPSETTINGS_EXTAPPS"
        Me.MetroSetLabel_APPSETTINGS_EXTAPPS.Size = New System.Drawing.Size(214, 19)
        Me.MetroSetLabel_APPSETTINGS_EXTAPPS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_APPSETTINGS_EXTAPPS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_APPSETTINGS_EXTAPPS.TabIndex = 5010
        Me.MetroSetLabel_APPSETTINGS_EXTAPPS.Text = "Launch External Apps w/ Sim"
        Me.MetroSetLabel_APPSETTINGS_EXTAPPS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_APPSETTINGS_EXTAPPS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_APPSETTINGS_EXTAPPS.ThemeName = "MetroLight"
        '
        'Button_SCRIPTS_BACKUP
        '
        Me.Button_SCRIPTS_BACKUP.BackColor = System.Drawing.Color.Transparent
        Me.Button_SCRIPTS_BACKUP.BackgroundImage = CType(resources.GetObject("Button_SCRIPTS_BACKUP.BackgroundImage"), System.Drawing.Image)
        Me.Button_SCRIPTS_BACKUP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SCRIPTS_BACKUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SCRIPTS_BACKUP.FlatAppearance.BorderSize = 0
        Me.Button_SCRIPTS_BACKUP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SCRIPTS_BACKUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SCRIPTS_BACKUP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SCRIPTS_BACKUP.Location = New System.Drawing.Point(328, 240)
        Me.Button_SCRIPTS_BACKUP.Name = "Button_SCRIPTS_BACKUP"
        Me.Button_SCRIPTS_BACKUP.Size = New System.Drawing.Size(22, 22)
        Me.Button_SCRIPTS_BACKUP.TabIndex = 4713
        Me.Button_SCRIPTS_BACKUP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SCRIPTS_BACKUP, "Make Backup of Scripts")
        Me.Button_SCRIPTS_BACKUP.UseVisualStyleBackColor = False
        '
        'Button_SCRIPTS_SAVE
        '
        Me.Button_SCRIPTS_SAVE.BackColor = System.Drawing.Color.Transparent
        Me.Button_SCRIPTS_SAVE.BackgroundImage = CType(resources.GetObject("Button_SCRIPTS_SAVE.BackgroundImage"), System.Drawing.Image)
        Me.Button_SCRIPTS_SAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SCRIPTS_SAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SCRIPTS_SAVE.FlatAppearance.BorderSize = 0
        Me.Button_SCRIPTS_SAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SCRIPTS_SAVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SCRIPTS_SAVE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SCRIPTS_SAVE.Location = New System.Drawing.Point(298, 240)
        Me.Button_SCRIPTS_SAVE.Name = "Button_SCRIPTS_SAVE"
        Me.Button_SCRIPTS_SAVE.Size = New System.Drawing.Size(22, 22)
        Me.Button_SCRIPTS_SAVE.TabIndex = 4712
        Me.Button_SCRIPTS_SAVE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SCRIPTS_SAVE, "Saves Scripts to file")
        Me.Button_SCRIPTS_SAVE.UseVisualStyleBackColor = False
        '
        'Button_AUTOEXEC_BACKUP
        '
        Me.Button_AUTOEXEC_BACKUP.BackColor = System.Drawing.Color.Transparent
        Me.Button_AUTOEXEC_BACKUP.BackgroundImage = CType(resources.GetObject("Button_AUTOEXEC_BACKUP.BackgroundImage"), System.Drawing.Image)
        Me.Button_AUTOEXEC_BACKUP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_AUTOEXEC_BACKUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AUTOEXEC_BACKUP.FlatAppearance.BorderSize = 0
        Me.Button_AUTOEXEC_BACKUP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_AUTOEXEC_BACKUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_AUTOEXEC_BACKUP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_AUTOEXEC_BACKUP.Location = New System.Drawing.Point(328, 440)
        Me.Button_AUTOEXEC_BACKUP.Name = "Button_AUTOEXEC_BACKUP"
        Me.Button_AUTOEXEC_BACKUP.Size = New System.Drawing.Size(22, 22)
        Me.Button_AUTOEXEC_BACKUP.TabIndex = 4711
        Me.Button_AUTOEXEC_BACKUP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_AUTOEXEC_BACKUP, "Make Backup of Autoexec.cfg")
        Me.Button_AUTOEXEC_BACKUP.UseVisualStyleBackColor = False
        '
        'Button_AUTOEXEC_SAVE
        '
        Me.Button_AUTOEXEC_SAVE.BackColor = System.Drawing.Color.Transparent
        Me.Button_AUTOEXEC_SAVE.BackgroundImage = CType(resources.GetObject("Button_AUTOEXEC_SAVE.BackgroundImage"), System.Drawing.Image)
        Me.Button_AUTOEXEC_SAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_AUTOEXEC_SAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AUTOEXEC_SAVE.FlatAppearance.BorderSize = 0
        Me.Button_AUTOEXEC_SAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_AUTOEXEC_SAVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_AUTOEXEC_SAVE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_AUTOEXEC_SAVE.Location = New System.Drawing.Point(298, 440)
        Me.Button_AUTOEXEC_SAVE.Name = "Button_AUTOEXEC_SAVE"
        Me.Button_AUTOEXEC_SAVE.Size = New System.Drawing.Size(22, 22)
        Me.Button_AUTOEXEC_SAVE.TabIndex = 4710
        Me.Button_AUTOEXEC_SAVE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_AUTOEXEC_SAVE, "Saves Autoexe.cfg to file")
        Me.Button_AUTOEXEC_SAVE.UseVisualStyleBackColor = False
        '
        'MetroSetLabel_VR
        '
        Me.MetroSetLabel_VR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_VR.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MetroSetLabel_VR.IsDerivedStyle = True
        Me.MetroSetLabel_VR.Location = New System.Drawing.Point(477, 45)
        Me.MetroSetLabel_VR.Name = "MetroSetLabel_VR"
        Me.MetroSetLabel_VR.Size = New System.Drawing.Size(518, 75)
        Me.MetroSetLabel_VR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_VR.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_VR.TabIndex = 1466
        Me.MetroSetLabel_VR.Text = resources.GetString("MetroSetLabel_VR.Text")
        Me.MetroSetLabel_VR.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_VR.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_RENDER_API
        '
        Me.MetroSetComboBox_RENDER_API.AllowDrop = True
        Me.MetroSetComboBox_RENDER_API.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_RENDER_API.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_RENDER_API.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_RENDER_API.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_RENDER_API.CausesValidation = False
        Me.MetroSetComboBox_RENDER_API.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_RENDER_API.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_RENDER_API.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_RENDER_API.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_RENDER_API.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_RENDER_API.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_RENDER_API.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroSetComboBox_RENDER_API.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_RENDER_API.FormattingEnabled = True
        Me.MetroSetComboBox_RENDER_API.IsDerivedStyle = True
        Me.MetroSetComboBox_RENDER_API.ItemHeight = 20
        Me.MetroSetComboBox_RENDER_API.Items.AddRange(New Object() {"Oculus VR API", "Steam VR API", "Open XR API", "Windows Default"})
        Me.MetroSetComboBox_RENDER_API.Location = New System.Drawing.Point(229, 48)
        Me.MetroSetComboBox_RENDER_API.Name = "MetroSetComboBox_RENDER_API"
        Me.MetroSetComboBox_RENDER_API.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_RENDER_API.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_RENDER_API.Size = New System.Drawing.Size(240, 26)
        Me.MetroSetComboBox_RENDER_API.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_RENDER_API.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_RENDER_API.TabIndex = 4600
        Me.MetroSetComboBox_RENDER_API.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_RENDER_API.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_RENDER_API, "Select your VR Rendering Driver to launch sim with (OpenXR is w.i.p.)")
        '
        'MetroSetLabel_APPSETTINGS_VRAPI
        '
        Me.MetroSetLabel_APPSETTINGS_VRAPI.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_APPSETTINGS_VRAPI.IsDerivedStyle = True
        Me.MetroSetLabel_APPSETTINGS_VRAPI.Location = New System.Drawing.Point(25, 50)
        Me.MetroSetLabel_APPSETTINGS_VRAPI.Name = "MetroSetLabel_APPSETTINGS_VRAPI"
        Me.MetroSetLabel_APPSETTINGS_VRAPI.Size = New System.Drawing.Size(329, 69)
        Me.MetroSetLabel_APPSETTINGS_VRAPI.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_APPSETTINGS_VRAPI.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_APPSETTINGS_VRAPI.TabIndex = 1465
        Me.MetroSetLabel_APPSETTINGS_VRAPI.Text = "VR Rendering Driver:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When Launching w/ VR On"
        Me.MetroSetLabel_APPSETTINGS_VRAPI.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_APPSETTINGS_VRAPI.ThemeName = "MetroLight"
        '
        'MetroSetLabel_AUTOEXEC
        '
        Me.MetroSetLabel_AUTOEXEC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_AUTOEXEC.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MetroSetLabel_AUTOEXEC.IsDerivedStyle = True
        Me.MetroSetLabel_AUTOEXEC.Location = New System.Drawing.Point(739, 467)
        Me.MetroSetLabel_AUTOEXEC.Name = "MetroSetLabel_AUTOEXEC"
        Me.MetroSetLabel_AUTOEXEC.Size = New System.Drawing.Size(440, 125)
        Me.MetroSetLabel_AUTOEXEC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_AUTOEXEC.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_AUTOEXEC.TabIndex = 1462
        Me.MetroSetLabel_AUTOEXEC.Text = "Used for Autoexec.cfg variables loaded by Sim." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i.e. :" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "options.graphics.maxfps = 60" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "options.graphics.S" &
    "creenshotQuality = 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "options.graphics.ScreenshotExt = ""png""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MetroSetLabel_AUTOEXEC.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_AUTOEXEC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SCRIPTS
        '
        Me.MetroSetLabel_SCRIPTS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SCRIPTS.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MetroSetLabel_SCRIPTS.IsDerivedStyle = True
        Me.MetroSetLabel_SCRIPTS.Location = New System.Drawing.Point(739, 267)
        Me.MetroSetLabel_SCRIPTS.Name = "MetroSetLabel_SCRIPTS"
        Me.MetroSetLabel_SCRIPTS.Size = New System.Drawing.Size(440, 135)
        Me.MetroSetLabel_SCRIPTS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SCRIPTS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SCRIPTS.TabIndex = 1461
        Me.MetroSetLabel_SCRIPTS.Text = "Used for Custom Commands, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saved as a Batch File and launched before th" &
    "e sim." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i.e. :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "@echo off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cd C:\Program F" &
    "iles\Notepad++\""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start notepad++.exe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "exit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MetroSetLabel_SCRIPTS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SCRIPTS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ARGUMENTS
        '
        Me.MetroSetLabel_ARGUMENTS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_ARGUMENTS.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MetroSetLabel_ARGUMENTS.IsDerivedStyle = True
        Me.MetroSetLabel_ARGUMENTS.Location = New System.Drawing.Point(739, 157)
        Me.MetroSetLabel_ARGUMENTS.Name = "MetroSetLabel_ARGUMENTS"
        Me.MetroSetLabel_ARGUMENTS.Size = New System.Drawing.Size(440, 60)
        Me.MetroSetLabel_ARGUMENTS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_ARGUMENTS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_ARGUMENTS.TabIndex = 1460
        Me.MetroSetLabel_ARGUMENTS.Text = "Used for EXE Launch Arguments," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i.e. : --force_enable_VR --fo" &
    "rce_disable_VR -w ""CustomSGFolder""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "* Note, using Custom Profile Folder Option w" &
    "ill break ""Presets"""
        Me.MetroSetLabel_ARGUMENTS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_ARGUMENTS.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_LAUNCH_PARAMS
        '
        Me.MetroSetSwitch_LAUNCH_PARAMS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_LAUNCH_PARAMS.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_LAUNCH_PARAMS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_PARAMS.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_PARAMS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_LAUNCH_PARAMS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_LAUNCH_PARAMS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_PARAMS.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_PARAMS.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_PARAMS.IsDerivedStyle = True
        Me.MetroSetSwitch_LAUNCH_PARAMS.Location = New System.Drawing.Point(229, 130)
        Me.MetroSetSwitch_LAUNCH_PARAMS.Name = "MetroSetSwitch_LAUNCH_PARAMS"
        Me.MetroSetSwitch_LAUNCH_PARAMS.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_LAUNCH_PARAMS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_LAUNCH_PARAMS.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_LAUNCH_PARAMS.Switched = False
        Me.MetroSetSwitch_LAUNCH_PARAMS.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_PARAMS.TabIndex = 4601
        Me.MetroSetSwitch_LAUNCH_PARAMS.Text = "HI!"
        Me.MetroSetSwitch_LAUNCH_PARAMS.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_LAUNCH_PARAMS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_LAUNCH_PARAMS, "Enable Customer Launch Arguments")
        Me.MetroSetSwitch_LAUNCH_PARAMS.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_LAUNCH_PARAMS
        '
        Me.MetroSetLabel_LAUNCH_PARAMS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_LAUNCH_PARAMS.IsDerivedStyle = True
        Me.MetroSetLabel_LAUNCH_PARAMS.Location = New System.Drawing.Point(25, 130)
        Me.MetroSetLabel_LAUNCH_PARAMS.Name = "MetroSetLabel_LAUNCH_PARAMS"
        Me.MetroSetLabel_LAUNCH_PARAMS.Size = New System.Drawing.Size(262, 22)
        Me.MetroSetLabel_LAUNCH_PARAMS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_LAUNCH_PARAMS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_LAUNCH_PARAMS.TabIndex = 1439
        Me.MetroSetLabel_LAUNCH_PARAMS.Text = "Custom Launch Arguments" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MetroSetLabel_LAUNCH_PARAMS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_LAUNCH_PARAMS.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_LAUNCH_AUTOEXEC
        '
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.IsDerivedStyle = True
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.Location = New System.Drawing.Point(229, 440)
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.Name = "MetroSetSwitch_LAUNCH_AUTOEXEC"
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.Switched = False
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.TabIndex = 4605
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.Text = "HI!"
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_LAUNCH_AUTOEXEC, resources.GetString("MetroSetSwitch_LAUNCH_AUTOEXEC.ToolTip"))
        Me.MetroSetSwitch_LAUNCH_AUTOEXEC.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_LAUNCH_AUTOEXEC
        '
        Me.MetroSetLabel_LAUNCH_AUTOEXEC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_LAUNCH_AUTOEXEC.IsDerivedStyle = True
        Me.MetroSetLabel_LAUNCH_AUTOEXEC.Location = New System.Drawing.Point(25, 440)
        Me.MetroSetLabel_LAUNCH_AUTOEXEC.Name = "MetroSetLabel_LAUNCH_AUTOEXEC"
        Me.MetroSetLabel_LAUNCH_AUTOEXEC.Size = New System.Drawing.Size(233, 22)
        Me.MetroSetLabel_LAUNCH_AUTOEXEC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_LAUNCH_AUTOEXEC.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_LAUNCH_AUTOEXEC.TabIndex = 1435
        Me.MetroSetLabel_LAUNCH_AUTOEXEC.Text = "Update Autoexec on Launch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MetroSetLabel_LAUNCH_AUTOEXEC.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_LAUNCH_AUTOEXEC.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_LAUNCH_SCRIPTS
        '
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.IsDerivedStyle = True
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.Location = New System.Drawing.Point(229, 240)
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.Name = "MetroSetSwitch_LAUNCH_SCRIPTS"
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.Switched = False
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.TabIndex = 4603
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.Text = "HI!"
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_LAUNCH_SCRIPTS, "Enable Custom Launch Scripts (Executed as a .bat before DCS is launched)")
        Me.MetroSetSwitch_LAUNCH_SCRIPTS.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_LAUNCH_SCRIPTS
        '
        Me.MetroSetLabel_LAUNCH_SCRIPTS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_LAUNCH_SCRIPTS.IsDerivedStyle = True
        Me.MetroSetLabel_LAUNCH_SCRIPTS.Location = New System.Drawing.Point(25, 240)
        Me.MetroSetLabel_LAUNCH_SCRIPTS.Name = "MetroSetLabel_LAUNCH_SCRIPTS"
        Me.MetroSetLabel_LAUNCH_SCRIPTS.Size = New System.Drawing.Size(262, 22)
        Me.MetroSetLabel_LAUNCH_SCRIPTS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_LAUNCH_SCRIPTS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_LAUNCH_SCRIPTS.TabIndex = 1432
        Me.MetroSetLabel_LAUNCH_SCRIPTS.Text = "Custom Launch Scripts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MetroSetLabel_LAUNCH_SCRIPTS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_LAUNCH_SCRIPTS.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_MAIN_PRESET_EDITOR_GUI
        '
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_ED_GAME_MODE)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_ED_SIMULATION)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.TextBox_PRESET_CHANGES)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_SZ_PRESET_CINEMA)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Chart_PRESET_HARDWARE_PROFILE)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.MetroSetTabControl_OPTIONS_EDITOR)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.TextBox_DEFAULT_SIM_OPTIONS)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_USER_CUSTOM)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_PRESET_IMPORT_04)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_PRESET_IMPORT_03)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_PRESET_IMPORT_02)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_PRESET_IMPORT_01)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_PRESET_IMPORT_VR)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_PRESET_IMPORT_DEF)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_IMPORT)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_ED_CUSTOM_03)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_ED_CUSTOM_02)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_ED_CUSTOM_01)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_SZ_PRESET_USER)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_SZ_PRESET_ULTRA)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_ED_PRESET_VR)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_ED_PRESET_HIGH)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_ED_PRESET_MED)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_ED_PRESET_LOW)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_GLOBAL)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_EDITOR_BACKUP)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_EDITOR_SAVE)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.Button_EDITOR_LOAD)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.PRESET_EDITOR_BOX_B)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.PRESET_EDITOR_BOX_A)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.TextBox_PRESET_EDIT_A)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Font = Nothing
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Name = "TAB_CONTROL_MAIN_PRESET_EDITOR_GUI"
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Size = New System.Drawing.Size(1236, 666)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.TabIndex = 7
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Text = "Graphics Preset Editor"
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.ToolTipText = Nothing
        '
        'Button_ED_GAME_MODE
        '
        Me.Button_ED_GAME_MODE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_GAME_MODE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_GAME_MODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_GAME_MODE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ED_GAME_MODE.ForeColor = System.Drawing.Color.Black
        Me.Button_ED_GAME_MODE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ED_GAME_MODE.Location = New System.Drawing.Point(971, 10)
        Me.Button_ED_GAME_MODE.Name = "Button_ED_GAME_MODE"
        Me.Button_ED_GAME_MODE.Size = New System.Drawing.Size(98, 22)
        Me.Button_ED_GAME_MODE.TabIndex = 5091
        Me.Button_ED_GAME_MODE.Text = "GAME MODE"
        Me.ToolTip1.SetToolTip(Me.Button_ED_GAME_MODE, "Sets ED's ""Game Mode"" Difficulty / Camera Settings (Note: Many of the ""Game"" Setti" &
        "ngs are no longer supported)(Not Active Yet, Coming Soon)")
        Me.Button_ED_GAME_MODE.UseCompatibleTextRendering = True
        Me.Button_ED_GAME_MODE.UseVisualStyleBackColor = True
        '
        'Button_ED_SIMULATION
        '
        Me.Button_ED_SIMULATION.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_SIMULATION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_SIMULATION.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_SIMULATION.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ED_SIMULATION.ForeColor = System.Drawing.Color.Black
        Me.Button_ED_SIMULATION.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ED_SIMULATION.Location = New System.Drawing.Point(868, 10)
        Me.Button_ED_SIMULATION.Name = "Button_ED_SIMULATION"
        Me.Button_ED_SIMULATION.Size = New System.Drawing.Size(98, 22)
        Me.Button_ED_SIMULATION.TabIndex = 5090
        Me.Button_ED_SIMULATION.Text = "SIM MODE"
        Me.ToolTip1.SetToolTip(Me.Button_ED_SIMULATION, "Sets ED's Simulation Difficulty / Camera Settings (Not Active Yet, Coming Soon)")
        Me.Button_ED_SIMULATION.UseCompatibleTextRendering = True
        Me.Button_ED_SIMULATION.UseVisualStyleBackColor = True
        '
        'TextBox_PRESET_CHANGES
        '
        Me.TextBox_PRESET_CHANGES.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TextBox_PRESET_CHANGES.Location = New System.Drawing.Point(1147, 643)
        Me.TextBox_PRESET_CHANGES.Multiline = True
        Me.TextBox_PRESET_CHANGES.Name = "TextBox_PRESET_CHANGES"
        Me.TextBox_PRESET_CHANGES.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_PRESET_CHANGES.TabIndex = 5089
        Me.TextBox_PRESET_CHANGES.Visible = False
        '
        'MetroSetLabel_PRESET_GRAPH_GPU_SHADER
        '
        Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER.IsDerivedStyle = True
        Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER.Location = New System.Drawing.Point(827, 374)
        Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER.Name = "MetroSetLabel_PRESET_GRAPH_GPU_SHADER"
        Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER.Size = New System.Drawing.Size(54, 26)
        Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER.TabIndex = 5083
        Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER.Text = "SHADER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESET_GRAPH_GPU_SHADER.ThemeName = "MetroLight"
        '
        'Button_SZ_PRESET_CINEMA
        '
        Me.Button_SZ_PRESET_CINEMA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SZ_PRESET_CINEMA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SZ_PRESET_CINEMA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SZ_PRESET_CINEMA.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SZ_PRESET_CINEMA.ForeColor = System.Drawing.Color.Black
        Me.Button_SZ_PRESET_CINEMA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SZ_PRESET_CINEMA.Location = New System.Drawing.Point(665, 10)
        Me.Button_SZ_PRESET_CINEMA.Name = "Button_SZ_PRESET_CINEMA"
        Me.Button_SZ_PRESET_CINEMA.Size = New System.Drawing.Size(95, 22)
        Me.Button_SZ_PRESET_CINEMA.TabIndex = 5088
        Me.Button_SZ_PRESET_CINEMA.Text = "DORRONOR CINEMA"
        Me.ToolTip1.SetToolTip(Me.Button_SZ_PRESET_CINEMA, "Loads DORRONOR's Cinema Recording Preset Values (Currently Disabled)")
        Me.Button_SZ_PRESET_CINEMA.UseCompatibleTextRendering = True
        Me.Button_SZ_PRESET_CINEMA.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_PRESET_GRAPH_RAM_MAIN
        '
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.IsDerivedStyle = True
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.Location = New System.Drawing.Point(1177, 203)
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.Margin = New System.Windows.Forms.Padding(0)
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.Name = "MetroSetLabel_PRESET_GRAPH_RAM_MAIN"
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.Size = New System.Drawing.Size(54, 26)
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.TabIndex = 5087
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.Text = "SYS RAM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESET_GRAPH_RAM_MAIN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESET_GRAPH_GPU_MAIN
        '
        Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN.IsDerivedStyle = True
        Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN.Location = New System.Drawing.Point(1186, 374)
        Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN.Name = "MetroSetLabel_PRESET_GRAPH_GPU_MAIN"
        Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN.Size = New System.Drawing.Size(54, 26)
        Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN.TabIndex = 5086
        Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN.Text = "GPU" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESET_GRAPH_GPU_MAIN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESET_GRAPH_GPU_VRAM
        '
        Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM.IsDerivedStyle = True
        Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM.Location = New System.Drawing.Point(1083, 494)
        Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM.Name = "MetroSetLabel_PRESET_GRAPH_GPU_VRAM"
        Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM.Size = New System.Drawing.Size(54, 26)
        Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM.TabIndex = 5085
        Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM.Text = "VRAM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESET_GRAPH_GPU_VRAM.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESET_GRAPH_GPU_RENDER
        '
        Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER.IsDerivedStyle = True
        Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER.Location = New System.Drawing.Point(928, 494)
        Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER.Name = "MetroSetLabel_PRESET_GRAPH_GPU_RENDER"
        Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER.Size = New System.Drawing.Size(54, 26)
        Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER.TabIndex = 5084
        Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER.Text = "RENDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESET_GRAPH_GPU_RENDER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESET_GRAPH_HDD_MAIN
        '
        Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN.IsDerivedStyle = True
        Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN.Location = New System.Drawing.Point(833, 203)
        Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN.Name = "MetroSetLabel_PRESET_GRAPH_HDD_MAIN"
        Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN.Size = New System.Drawing.Size(54, 26)
        Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN.TabIndex = 5082
        Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN.Text = "DISK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESET_GRAPH_HDD_MAIN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESET_GRAPH_CPU_MAIN
        '
        Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN.IsDerivedStyle = True
        Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN.Location = New System.Drawing.Point(1004, 120)
        Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN.Name = "MetroSetLabel_PRESET_GRAPH_CPU_MAIN"
        Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN.Size = New System.Drawing.Size(54, 26)
        Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN.TabIndex = 5081
        Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN.Text = "CPU" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESET_GRAPH_CPU_MAIN.ThemeName = "MetroLight"
        '
        'Chart_PRESET_HARDWARE_PROFILE
        '
        Me.Chart_PRESET_HARDWARE_PROFILE.BackColor = System.Drawing.Color.Transparent
        Me.Chart_PRESET_HARDWARE_PROFILE.BorderlineColor = System.Drawing.Color.Transparent
        ChartArea13.AlignmentOrientation = CType((System.Windows.Forms.DataVisualization.Charting.AreaAlignmentOrientations.Vertical Or System.Windows.Forms.DataVisualization.Charting.AreaAlignmentOrientations.Horizontal), System.Windows.Forms.DataVisualization.Charting.AreaAlignmentOrientations)
        ChartArea13.Area3DStyle.Enable3D = True
        ChartArea13.AxisX.IsLabelAutoFit = False
        ChartArea13.AxisX2.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea13.AxisY.ArrowStyle = System.Windows.Forms.DataVisualization.Charting.AxisArrowStyle.Triangle
        ChartArea13.AxisY.IsLabelAutoFit = False
        ChartArea13.AxisY.LabelStyle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea13.AxisY.Maximum = 100R
        ChartArea13.AxisY.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea13.AxisY2.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea13.BackColor = System.Drawing.Color.Silver
        ChartArea13.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.Center
        ChartArea13.BorderColor = System.Drawing.Color.Transparent
        ChartArea13.Name = "ChartArea1"
        Me.Chart_PRESET_HARDWARE_PROFILE.ChartAreas.Add(ChartArea13)
        Me.Chart_PRESET_HARDWARE_PROFILE.IsSoftShadows = False
        Legend13.Enabled = False
        Legend13.Name = "Legend1"
        Me.Chart_PRESET_HARDWARE_PROFILE.Legends.Add(Legend13)
    End Sub

End Class
