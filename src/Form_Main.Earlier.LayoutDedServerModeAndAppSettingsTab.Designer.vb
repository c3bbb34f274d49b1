Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart54()
        '
        'MetroSetSwitch_DEDSERV_WEBGUIMODE
        '
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.IsDerivedStyle = True
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.Location = New System.Drawing.Point(908, 126)
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.Name = "MetroSetSwitch_DEDSERV_WEBGUIMODE"
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.Switched = False
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.TabIndex = 4913
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.Text = "MetroSetSwitch2"
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_DEDSERV_WEBGUIMODE, "Enables WebGUI Mode (No Render Windows)")
        Me.MetroSetSwitch_DEDSERV_WEBGUIMODE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_WEBGUI
        '
        Me.MetroSetLabel_SERV_WEBGUI.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_WEBGUI.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_WEBGUI.Location = New System.Drawing.Point(637, 128)
        Me.MetroSetLabel_SERV_WEBGUI.Name = "MetroSetLabel_SERV_WEBGUI"
        Me.MetroSetLabel_SERV_WEBGUI.Size = New System.Drawing.Size(329, 18)
        Me.MetroSetLabel_SERV_WEBGUI.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_WEBGUI.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_WEBGUI.TabIndex = 1289
        Me.MetroSetLabel_SERV_WEBGUI.Text = "WebGUI Server Mode (Default is Off)"
        Me.MetroSetLabel_SERV_WEBGUI.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_WEBGUI.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_DEDSERV_VRRENDERING
        '
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.CheckState = MetroSet_UI.Enums.CheckState.Checked
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.IsDerivedStyle = True
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.Location = New System.Drawing.Point(908, 99)
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.Name = "MetroSetSwitch_DEDSERV_VRRENDERING"
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.Switched = True
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.TabIndex = 4912
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.Text = "MetroSetSwitch1"
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_DEDSERV_VRRENDERING, "Enables VR Rendering Window")
        Me.MetroSetSwitch_DEDSERV_VRRENDERING.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_VRRENDER
        '
        Me.MetroSetLabel_SERV_VRRENDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_VRRENDER.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_VRRENDER.Location = New System.Drawing.Point(637, 101)
        Me.MetroSetLabel_SERV_VRRENDER.Name = "MetroSetLabel_SERV_VRRENDER"
        Me.MetroSetLabel_SERV_VRRENDER.Size = New System.Drawing.Size(329, 18)
        Me.MetroSetLabel_SERV_VRRENDER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_VRRENDER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_VRRENDER.TabIndex = 1288
        Me.MetroSetLabel_SERV_VRRENDER.Text = "VR Rendering (Default is On)"
        Me.MetroSetLabel_SERV_VRRENDER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_VRRENDER.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_DEDSERV_CUSTWRITE
        '
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.IsDerivedStyle = True
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.Location = New System.Drawing.Point(907, 153)
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.Name = "MetroSetSwitch_DEDSERV_CUSTWRITE"
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.Switched = False
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.TabIndex = 4915
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.Text = "MetroSetSwitch3"
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_DEDSERV_CUSTWRITE, "Enables the use of separate write folder for /Saved Games/")
        Me.MetroSetSwitch_DEDSERV_CUSTWRITE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_DEDSERV_3DRENDERING
        '
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.CheckState = MetroSet_UI.Enums.CheckState.Checked
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.IsDerivedStyle = True
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.Location = New System.Drawing.Point(908, 72)
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.Name = "MetroSetSwitch_DEDSERV_3DRENDERING"
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.Switched = True
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.TabIndex = 4911
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.Text = "MetroSetSwitch1"
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_DEDSERV_3DRENDERING, "Enables 3D Rendering Window")
        Me.MetroSetSwitch_DEDSERV_3DRENDERING.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_DEDSERV_STD
        '
        Me.MetroSetSwitch_DEDSERV_STD.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_DEDSERV_STD.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_DEDSERV_STD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_STD.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_STD.CheckState = MetroSet_UI.Enums.CheckState.Checked
        Me.MetroSetSwitch_DEDSERV_STD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_DEDSERV_STD.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_STD.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_STD.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_STD.IsDerivedStyle = True
        Me.MetroSetSwitch_DEDSERV_STD.Location = New System.Drawing.Point(908, 45)
        Me.MetroSetSwitch_DEDSERV_STD.Name = "MetroSetSwitch_DEDSERV_STD"
        Me.MetroSetSwitch_DEDSERV_STD.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_DEDSERV_STD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_DEDSERV_STD.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_DEDSERV_STD.Switched = True
        Me.MetroSetSwitch_DEDSERV_STD.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_DEDSERV_STD.TabIndex = 4910
        Me.MetroSetSwitch_DEDSERV_STD.Text = "HI!"
        Me.MetroSetSwitch_DEDSERV_STD.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_DEDSERV_STD.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_DEDSERV_STD, "Enables Standard Mode")
        Me.MetroSetSwitch_DEDSERV_STD.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_MODE
        '
        Me.MetroSetLabel_SERV_MODE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_MODE.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_MODE.Location = New System.Drawing.Point(637, 47)
        Me.MetroSetLabel_SERV_MODE.Name = "MetroSetLabel_SERV_MODE"
        Me.MetroSetLabel_SERV_MODE.Size = New System.Drawing.Size(329, 18)
        Me.MetroSetLabel_SERV_MODE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_MODE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_MODE.TabIndex = 1285
        Me.MetroSetLabel_SERV_MODE.Text = "Standard Server Mode (Default is On)"
        Me.MetroSetLabel_SERV_MODE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_MODE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SERV_3DRENDER
        '
        Me.MetroSetLabel_SERV_3DRENDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_3DRENDER.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_3DRENDER.Location = New System.Drawing.Point(637, 74)
        Me.MetroSetLabel_SERV_3DRENDER.Name = "MetroSetLabel_SERV_3DRENDER"
        Me.MetroSetLabel_SERV_3DRENDER.Size = New System.Drawing.Size(329, 18)
        Me.MetroSetLabel_SERV_3DRENDER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_3DRENDER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_3DRENDER.TabIndex = 1287
        Me.MetroSetLabel_SERV_3DRENDER.Text = "3D Rendering (Default is On)"
        Me.MetroSetLabel_SERV_3DRENDER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_3DRENDER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SERV_WRITEFOLDER
        '
        Me.MetroSetLabel_SERV_WRITEFOLDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_WRITEFOLDER.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_WRITEFOLDER.Location = New System.Drawing.Point(637, 155)
        Me.MetroSetLabel_SERV_WRITEFOLDER.Name = "MetroSetLabel_SERV_WRITEFOLDER"
        Me.MetroSetLabel_SERV_WRITEFOLDER.Size = New System.Drawing.Size(329, 44)
        Me.MetroSetLabel_SERV_WRITEFOLDER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_WRITEFOLDER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_WRITEFOLDER.TabIndex = 1290
        Me.MetroSetLabel_SERV_WRITEFOLDER.Text = "Custom Write Folder (Default is Off)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "* For running multiple i" &
    "nstances."
        Me.MetroSetLabel_SERV_WRITEFOLDER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_WRITEFOLDER.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_MAIN_APP_SETTINGS
        '
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_APP_COMPARE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APP_COMPARE_FILE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_APP_SETTINGS_FOLDER)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_APP_SETTINGS_SAVE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_SETTINGS_MANAGE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_TEST_COLOR_PICKER)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_USER_LOCATION)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_TAB_STYLE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_MIN_TO_TRAY)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_DEEPSCAN)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_UserP_CUSTOM)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_USERMODS)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_CHECKAPPUPDATE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_NOTIFICATIONS)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_RESTORE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_STARTUP)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.TextBox_USNF)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_UNCHECK_AFTER_INSTALL)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.TextBox_STL)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_05_WORKDIR_CLR)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_04_WORKDIR_CLR)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_03_WORKDIR_CLR)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_02_WORKDIR_CLR)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_01_WORKDIR_CLR)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_05_WORKDIR)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_04_WORKDIR)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_03_WORKDIR)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_02_WORKDIR)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_01_WORKDIR)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_RENAME_CUS_05_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_RENAME_CUS_04_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_RENAME_CUS_03_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_RENAME_CUS_02_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_RENAME_CUS_01_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_05_PARAMS_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_04_PARAMS_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_03_PARAMS_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_02_PARAMS_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CUS_01_PARAMS_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_CUS_05_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_CUS_05_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_CUS_04_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_CUS_04_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_CUS_03_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_CUS_03_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_CUS_02_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_CUS_02_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_CUS_01_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_CUS_01_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_OPENXR_TOOLKIT_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_OPENXR_TOOLKIT_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_OPENXR_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_OPENXR_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_STEAM_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_STEAMVR_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_OCULUS_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_OCULUSVR_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_SRS_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_SRS_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_TACVIEW_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_TACVIEW_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_TRACKIR_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_TRACKIR_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_CLEAR_TEAMSPEAK_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_BROWSE_TEAMSPEAK_1)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_UserP_CUST_FOLDER_BUTTON)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_UserP_CUST_BUTTON_CLR_FOLDER)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.Button_THEME_APPLY)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.TextBox_DEF)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.TextBox_MATRIX)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.TextBox_USAF)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.TextBox_ARMY)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.TextBox_USN)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_OPENXR_TOOLKIT)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetComboBox_THEME)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_DEEPSCAN)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_USER_PROFILE_PATH)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_OM)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_EXT_APPS)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetSwitch_MIRRORSTREAMOPT)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetComboBox_RENDER_SIZE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetComboBox_RENDER_MODE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_TEAMSPEAK)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_CUS_05)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_CUS_04)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_CUS_03)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_CUS_02)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_CUS_01)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_OpenComposite)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_STEAMVR)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_OCULUS)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_SRS)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_TACVIEW)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.CheckBox_TRACKIR)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_THEME)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_MINIMIZED)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_HIDE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_NOTIFICATIONS)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_UPDATE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_PROMPT)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_USERPROFILE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_OM_MODE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_OM_SIZE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APPSETTINGS_OM_STREAM)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_TAB_STYLE)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Controls.Add(Me.MetroSetLabel_APP_USER_LOCATION)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Font = Nothing
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Name = "TAB_CONTROL_MAIN_APP_SETTINGS"
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Size = New System.Drawing.Size(1236, 666)
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.TabIndex = 5
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.Text = "App Settings"
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_APP_SETTINGS.ToolTipText = Nothing
        '
        'MetroSetSwitch_APP_COMPARE
        '
        Me.MetroSetSwitch_APP_COMPARE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_APP_COMPARE.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_APP_COMPARE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_APP_COMPARE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_APP_COMPARE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_APP_COMPARE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_APP_COMPARE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_APP_COMPARE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_APP_COMPARE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_APP_COMPARE.IsDerivedStyle = True
        Me.MetroSetSwitch_APP_COMPARE.Location = New System.Drawing.Point(341, 569)
        Me.MetroSetSwitch_APP_COMPARE.Name = "MetroSetSwitch_APP_COMPARE"
        Me.MetroSetSwitch_APP_COMPARE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_APP_COMPARE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_APP_COMPARE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_APP_COMPARE.Switched = False
        Me.MetroSetSwitch_APP_COMPARE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_APP_COMPARE.TabIndex = 5086
        Me.MetroSetSwitch_APP_COMPARE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_APP_COMPARE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_APP_COMPARE, "Uncheck selected modules after updater closes.")
        Me.MetroSetSwitch_APP_COMPARE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetSwitch_APP_COMPARE.Visible = False
        '
        'MetroSetLabel_APP_COMPARE_FILE
        '
        Me.MetroSetLabel_APP_COMPARE_FILE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_APP_COMPARE_FILE.IsDerivedStyle = True
        Me.MetroSetLabel_APP_COMPARE_FILE.Location = New System.Drawing.Point(19, 570)
        Me.MetroSetLabel_APP_COMPARE_FILE.Name = "MetroSetLabel_APP_COMPARE_FILE"
        Me.MetroSetLabel_APP_COMPARE_FILE.Size = New System.Drawing.Size(330, 20)
        Me.MetroSetLabel_APP_COMPARE_FILE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_APP_COMPARE_FILE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_APP_COMPARE_FILE.TabIndex = 5085
        Me.MetroSetLabel_APP_COMPARE_FILE.Text = "Write Compare.lua when Leaving Preset Editor"
        Me.MetroSetLabel_APP_COMPARE_FILE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_APP_COMPARE_FILE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_APP_COMPARE_FILE.ThemeName = "MetroLight"
        Me.MetroSetLabel_APP_COMPARE_FILE.Visible = False
        '
        'Button_APP_SETTINGS_FOLDER
        '
        Me.Button_APP_SETTINGS_FOLDER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_APP_SETTINGS_FOLDER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_APP_SETTINGS_FOLDER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_APP_SETTINGS_FOLDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_APP_SETTINGS_FOLDER.ForeColor = System.Drawing.Color.Black
        Me.Button_APP_SETTINGS_FOLDER.Location = New System.Drawing.Point(19, 526)
        Me.Button_APP_SETTINGS_FOLDER.Name = "Button_APP_SETTINGS_FOLDER"
        Me.Button_APP_SETTINGS_FOLDER.Size = New System.Drawing.Size(144, 24)
        Me.Button_APP_SETTINGS_FOLDER.TabIndex = 5084
        Me.Button_APP_SETTINGS_FOLDER.Text = "App Settings Folder"
        Me.ToolTip1.SetToolTip(Me.Button_APP_SETTINGS_FOLDER, "Open AppData\Local Folder")
        Me.Button_APP_SETTINGS_FOLDER.UseCompatibleTextRendering = True
        Me.Button_APP_SETTINGS_FOLDER.UseVisualStyleBackColor = True
        '
        'Button_APP_SETTINGS_SAVE
        '
        Me.Button_APP_SETTINGS_SAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_APP_SETTINGS_SAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_APP_SETTINGS_SAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_APP_SETTINGS_SAVE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_APP_SETTINGS_SAVE.ForeColor = System.Drawing.Color.Black
        Me.Button_APP_SETTINGS_SAVE.Location = New System.Drawing.Point(19, 497)
        Me.Button_APP_SETTINGS_SAVE.Name = "Button_APP_SETTINGS_SAVE"
        Me.Button_APP_SETTINGS_SAVE.Size = New System.Drawing.Size(144, 24)
        Me.Button_APP_SETTINGS_SAVE.TabIndex = 5083
        Me.Button_APP_SETTINGS_SAVE.Text = "Save App Settings"
        Me.ToolTip1.SetToolTip(Me.Button_APP_SETTINGS_SAVE, "Save Current App Settings")
        Me.Button_APP_SETTINGS_SAVE.UseCompatibleTextRendering = True
        Me.Button_APP_SETTINGS_SAVE.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_SETTINGS_MANAGE
        '
        Me.MetroSetLabel_SETTINGS_MANAGE.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_SETTINGS_MANAGE.IsDerivedStyle = True
        Me.MetroSetLabel_SETTINGS_MANAGE.Location = New System.Drawing.Point(10, 474)
        Me.MetroSetLabel_SETTINGS_MANAGE.Name = "MetroSetLabel_SETTINGS_MANAGE"
        Me.MetroSetLabel_SETTINGS_MANAGE.Size = New System.Drawing.Size(280, 20)
        Me.MetroSetLabel_SETTINGS_MANAGE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SETTINGS_MANAGE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SETTINGS_MANAGE.TabIndex = 5082
        Me.MetroSetLabel_SETTINGS_MANAGE.Text = "Manage Application Settings"
        Me.MetroSetLabel_SETTINGS_MANAGE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SETTINGS_MANAGE.ThemeName = "MetroLight"
        '
        'Button_TEST_COLOR_PICKER
        '
        Me.Button_TEST_COLOR_PICKER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_TEST_COLOR_PICKER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_TEST_COLOR_PICKER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_TEST_COLOR_PICKER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_TEST_COLOR_PICKER.ForeColor = System.Drawing.Color.Black
        Me.Button_TEST_COLOR_PICKER.Location = New System.Drawing.Point(1110, 544)
        Me.Button_TEST_COLOR_PICKER.Name = "Button_TEST_COLOR_PICKER"
        Me.Button_TEST_COLOR_PICKER.Size = New System.Drawing.Size(70, 22)
        Me.Button_TEST_COLOR_PICKER.TabIndex = 5081
        Me.Button_TEST_COLOR_PICKER.Text = "Browse"
        Me.ToolTip1.SetToolTip(Me.Button_TEST_COLOR_PICKER, "Browse to Path for Alternate User Profile Folder")
        Me.Button_TEST_COLOR_PICKER.UseCompatibleTextRendering = True
        Me.Button_TEST_COLOR_PICKER.UseVisualStyleBackColor = True
        Me.Button_TEST_COLOR_PICKER.Visible = False
        '
        'MetroSetSwitch_USER_LOCATION
        '
        Me.MetroSetSwitch_USER_LOCATION.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_LOCATION.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_LOCATION.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_LOCATION.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_LOCATION.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_LOCATION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_LOCATION.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_LOCATION.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_LOCATION.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_LOCATION.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_LOCATION.Location = New System.Drawing.Point(332, 77)
        Me.MetroSetSwitch_USER_LOCATION.Name = "MetroSetSwitch_USER_LOCATION"
        Me.MetroSetSwitch_USER_LOCATION.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_LOCATION.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_LOCATION.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_LOCATION.Switched = False
        Me.MetroSetSwitch_USER_LOCATION.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_LOCATION.TabIndex = 5079
        Me.MetroSetSwitch_USER_LOCATION.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_LOCATION.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_LOCATION, "Use a custom User Profile folder for DCS Updater Utility Files")
        Me.MetroSetSwitch_USER_LOCATION.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_TAB_STYLE
        '
        Me.MetroSetSwitch_TAB_STYLE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_TAB_STYLE.BackgroundColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_TAB_STYLE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_TAB_STYLE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_TAB_STYLE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_TAB_STYLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_TAB_STYLE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_TAB_STYLE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_TAB_STYLE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_TAB_STYLE.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.MetroSetSwitch_TAB_STYLE.IsDerivedStyle = True
        Me.MetroSetSwitch_TAB_STYLE.Location = New System.Drawing.Point(332, 50)
        Me.MetroSetSwitch_TAB_STYLE.Name = "MetroSetSwitch_TAB_STYLE"
        Me.MetroSetSwitch_TAB_STYLE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_TAB_STYLE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_TAB_STYLE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_TAB_STYLE.Switched = False
        Me.MetroSetSwitch_TAB_STYLE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_TAB_STYLE.TabIndex = 5002
        Me.MetroSetSwitch_TAB_STYLE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_TAB_STYLE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_TAB_STYLE, "Use Secondary Tab Visual Style")
        Me.MetroSetSwitch_TAB_STYLE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_UNCHECK_AFTER_INSTALL
        '
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.IsDerivedStyle = True
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.Location = New System.Drawing.Point(332, 293)
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.Name = "MetroSetSwitch_UNCHECK_AFTER_INSTALL"
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.Switched = False
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.TabIndex = 5012
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL, "Uncheck selected modules after updater closes.")
        Me.MetroSetSwitch_UNCHECK_AFTER_INSTALL.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_MIN_TO_TRAY
        '
        Me.MetroSetSwitch_MIN_TO_TRAY.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_MIN_TO_TRAY.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_MIN_TO_TRAY.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_MIN_TO_TRAY.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_MIN_TO_TRAY.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_MIN_TO_TRAY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_MIN_TO_TRAY.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_MIN_TO_TRAY.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_MIN_TO_TRAY.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_MIN_TO_TRAY.IsDerivedStyle = True
        Me.MetroSetSwitch_MIN_TO_TRAY.Location = New System.Drawing.Point(332, 131)
        Me.MetroSetSwitch_MIN_TO_TRAY.Name = "MetroSetSwitch_MIN_TO_TRAY"
        Me.MetroSetSwitch_MIN_TO_TRAY.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_MIN_TO_TRAY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_MIN_TO_TRAY.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_MIN_TO_TRAY.Switched = False
        Me.MetroSetSwitch_MIN_TO_TRAY.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_MIN_TO_TRAY.TabIndex = 5004
        Me.MetroSetSwitch_MIN_TO_TRAY.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_MIN_TO_TRAY.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_MIN_TO_TRAY, "Minimize App to System Tray (Hides Icon in Task Bar)")
        Me.MetroSetSwitch_MIN_TO_TRAY.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_DEEPSCAN
        '
        Me.MetroSetSwitch_DEEPSCAN.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_DEEPSCAN.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_DEEPSCAN.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_DEEPSCAN.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_DEEPSCAN.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_DEEPSCAN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_DEEPSCAN.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_DEEPSCAN.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_DEEPSCAN.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_DEEPSCAN.IsDerivedStyle = True
        Me.MetroSetSwitch_DEEPSCAN.Location = New System.Drawing.Point(332, 266)
        Me.MetroSetSwitch_DEEPSCAN.Name = "MetroSetSwitch_DEEPSCAN"
        Me.MetroSetSwitch_DEEPSCAN.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_DEEPSCAN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_DEEPSCAN.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_DEEPSCAN.Switched = False
        Me.MetroSetSwitch_DEEPSCAN.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_DEEPSCAN.TabIndex = 5011
        Me.MetroSetSwitch_DEEPSCAN.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_DEEPSCAN.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_DEEPSCAN, "Deep Scan Modules for module folder sizes and binary build versions")
        Me.MetroSetSwitch_DEEPSCAN.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_UserP_CUSTOM
        '
        Me.MetroSetSwitch_UserP_CUSTOM.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_UserP_CUSTOM.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_UserP_CUSTOM.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_UserP_CUSTOM.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_UserP_CUSTOM.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_UserP_CUSTOM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_UserP_CUSTOM.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_UserP_CUSTOM.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_UserP_CUSTOM.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_UserP_CUSTOM.IsDerivedStyle = True
        Me.MetroSetSwitch_UserP_CUSTOM.Location = New System.Drawing.Point(332, 320)
        Me.MetroSetSwitch_UserP_CUSTOM.Name = "MetroSetSwitch_UserP_CUSTOM"
        Me.MetroSetSwitch_UserP_CUSTOM.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_UserP_CUSTOM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_UserP_CUSTOM.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_UserP_CUSTOM.Switched = False
        Me.MetroSetSwitch_UserP_CUSTOM.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_UserP_CUSTOM.TabIndex = 5013
        Me.MetroSetSwitch_UserP_CUSTOM.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_UserP_CUSTOM.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_UserP_CUSTOM, "Use a custom User Profile folder for DCS Updater Utility Files")
        Me.MetroSetSwitch_UserP_CUSTOM.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_USERMODS
        '
        Me.MetroSetSwitch_USERMODS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USERMODS.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USERMODS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USERMODS.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USERMODS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USERMODS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USERMODS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USERMODS.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USERMODS.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USERMODS.IsDerivedStyle = True
        Me.MetroSetSwitch_USERMODS.Location = New System.Drawing.Point(332, 239)
        Me.MetroSetSwitch_USERMODS.Name = "MetroSetSwitch_USERMODS"
        Me.MetroSetSwitch_USERMODS.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USERMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USERMODS.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USERMODS.Switched = False
        Me.MetroSetSwitch_USERMODS.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USERMODS.TabIndex = 5010
        Me.MetroSetSwitch_USERMODS.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USERMODS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USERMODS, "Prompt user to remove Mods before updating")
        Me.MetroSetSwitch_USERMODS.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CHECKAPPUPDATE
        '
        Me.MetroSetSwitch_CHECKAPPUPDATE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CHECKAPPUPDATE.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CHECKAPPUPDATE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CHECKAPPUPDATE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CHECKAPPUPDATE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CHECKAPPUPDATE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CHECKAPPUPDATE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CHECKAPPUPDATE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CHECKAPPUPDATE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CHECKAPPUPDATE.Enabled = False
        Me.MetroSetSwitch_CHECKAPPUPDATE.IsDerivedStyle = True
        Me.MetroSetSwitch_CHECKAPPUPDATE.Location = New System.Drawing.Point(332, 212)
        Me.MetroSetSwitch_CHECKAPPUPDATE.Name = "MetroSetSwitch_CHECKAPPUPDATE"
        Me.MetroSetSwitch_CHECKAPPUPDATE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CHECKAPPUPDATE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CHECKAPPUPDATE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CHECKAPPUPDATE.Switched = False
        Me.MetroSetSwitch_CHECKAPPUPDATE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CHECKAPPUPDATE.TabIndex = 5008
        Me.MetroSetSwitch_CHECKAPPUPDATE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CHECKAPPUPDATE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CHECKAPPUPDATE, "Checks for App Update on Startup (This Feature is disabled currently)")
        Me.MetroSetSwitch_CHECKAPPUPDATE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_NOTIFICATIONS
        '
        Me.MetroSetSwitch_NOTIFICATIONS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_NOTIFICATIONS.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_NOTIFICATIONS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_NOTIFICATIONS.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_NOTIFICATIONS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_NOTIFICATIONS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_NOTIFICATIONS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_NOTIFICATIONS.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_NOTIFICATIONS.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_NOTIFICATIONS.IsDerivedStyle = True
        Me.MetroSetSwitch_NOTIFICATIONS.Location = New System.Drawing.Point(332, 185)
        Me.MetroSetSwitch_NOTIFICATIONS.Name = "MetroSetSwitch_NOTIFICATIONS"
        Me.MetroSetSwitch_NOTIFICATIONS.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_NOTIFICATIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_NOTIFICATIONS.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_NOTIFICATIONS.Switched = False
        Me.MetroSetSwitch_NOTIFICATIONS.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_NOTIFICATIONS.TabIndex = 5007
        Me.MetroSetSwitch_NOTIFICATIONS.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_NOTIFICATIONS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_NOTIFICATIONS, "System Tray Notifications / Notification Panel Messages in Windows 8+")
        Me.MetroSetSwitch_NOTIFICATIONS.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_RESTORE
        '
        Me.MetroSetSwitch_RESTORE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_RESTORE.BackgroundColor = System.Drawing.Color.Empty
    End Sub
End Class
