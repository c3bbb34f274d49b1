Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart55()

        Me.MetroSetSwitch_RESTORE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_RESTORE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_RESTORE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_RESTORE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_RESTORE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_RESTORE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_RESTORE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_RESTORE.IsDerivedStyle = True
        Me.MetroSetSwitch_RESTORE.Location = New System.Drawing.Point(332, 158)
        Me.MetroSetSwitch_RESTORE.Name = "MetroSetSwitch_RESTORE"
        Me.MetroSetSwitch_RESTORE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_RESTORE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_RESTORE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_RESTORE.Switched = False
        Me.MetroSetSwitch_RESTORE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_RESTORE.TabIndex = 5005
        Me.MetroSetSwitch_RESTORE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_RESTORE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_RESTORE, "Hide App while Sim is Active")
        Me.MetroSetSwitch_RESTORE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_STARTUP
        '
        Me.MetroSetSwitch_STARTUP.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_STARTUP.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_STARTUP.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_STARTUP.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_STARTUP.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_STARTUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_STARTUP.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_STARTUP.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_STARTUP.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_STARTUP.IsDerivedStyle = True
        Me.MetroSetSwitch_STARTUP.Location = New System.Drawing.Point(332, 104)
        Me.MetroSetSwitch_STARTUP.Name = "MetroSetSwitch_STARTUP"
        Me.MetroSetSwitch_STARTUP.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_STARTUP.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_STARTUP.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_STARTUP.Switched = False
        Me.MetroSetSwitch_STARTUP.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_STARTUP.TabIndex = 5003
        Me.MetroSetSwitch_STARTUP.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_STARTUP.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_STARTUP, "Start App Minimized in tray")
        Me.MetroSetSwitch_STARTUP.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'TextBox_USNF
        '
        Me.TextBox_USNF.Location = New System.Drawing.Point(1165, 602)
        Me.TextBox_USNF.Multiline = True
        Me.TextBox_USNF.Name = "TextBox_USNF"
        Me.TextBox_USNF.Size = New System.Drawing.Size(20, 24)
        Me.TextBox_USNF.TabIndex = 5078
        Me.TextBox_USNF.Text = "<MetroSetTheme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Name>Default Theme</Name>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Author>TELDEVIK</Author>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <TabControl>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <ForeColor>#153d86</ForeColor>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </TabControl>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</MetroSetTheme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox_USNF.Visible = False
        '
        'MetroSetLabel_UNCHECK_AFTER_INSTALL
        '
        Me.MetroSetLabel_UNCHECK_AFTER_INSTALL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_UNCHECK_AFTER_INSTALL.IsDerivedStyle = True
        Me.MetroSetLabel_UNCHECK_AFTER_INSTALL.Location = New System.Drawing.Point(10, 294)
        Me.MetroSetLabel_UNCHECK_AFTER_INSTALL.Name = "MetroSetLabel_UNCHECK_AFTER_INSTALL"
        Me.MetroSetLabel_UNCHECK_AFTER_INSTALL.Size = New System.Drawing.Size(330, 20)
        Me.MetroSetLabel_UNCHECK_AFTER_INSTALL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_UNCHECK_AFTER_INSTALL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_UNCHECK_AFTER_INSTALL.TabIndex = 1407
        Me.MetroSetLabel_UNCHECK_AFTER_INSTALL.Text = "Uncheck Modules after Update (Default is Off)"
        Me.MetroSetLabel_UNCHECK_AFTER_INSTALL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_UNCHECK_AFTER_INSTALL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_UNCHECK_AFTER_INSTALL.ThemeName = "MetroLight"
        '
        'TextBox_STL
        '
        Me.TextBox_STL.Location = New System.Drawing.Point(1207, 602)
        Me.TextBox_STL.Multiline = True
        Me.TextBox_STL.Name = "TextBox_STL"
        Me.TextBox_STL.Size = New System.Drawing.Size(20, 24)
        Me.TextBox_STL.TabIndex = 1405
        Me.TextBox_STL.Text = "<MetroSetTheme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Name>Default Theme</Name>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Author>TELDEVIK</Author>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <TabControl>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <ForeColor>#141414</ForeColor>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </TabControl>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</MetroSetTheme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox_STL.Visible = False
        '
        'Button_CUS_05_WORKDIR_CLR
        '
        Me.Button_CUS_05_WORKDIR_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_05_WORKDIR_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_05_WORKDIR_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_05_WORKDIR_CLR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_05_WORKDIR_CLR.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_05_WORKDIR_CLR.Location = New System.Drawing.Point(1072, 275)
        Me.Button_CUS_05_WORKDIR_CLR.Name = "Button_CUS_05_WORKDIR_CLR"
        Me.Button_CUS_05_WORKDIR_CLR.Size = New System.Drawing.Size(58, 20)
        Me.Button_CUS_05_WORKDIR_CLR.TabIndex = 5074
        Me.Button_CUS_05_WORKDIR_CLR.Text = "Clear"
        Me.Button_CUS_05_WORKDIR_CLR.UseCompatibleTextRendering = True
        Me.Button_CUS_05_WORKDIR_CLR.UseVisualStyleBackColor = True
        '
        'Button_CUS_04_WORKDIR_CLR
        '
        Me.Button_CUS_04_WORKDIR_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_04_WORKDIR_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_04_WORKDIR_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_04_WORKDIR_CLR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_04_WORKDIR_CLR.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_04_WORKDIR_CLR.Location = New System.Drawing.Point(1072, 254)
        Me.Button_CUS_04_WORKDIR_CLR.Name = "Button_CUS_04_WORKDIR_CLR"
        Me.Button_CUS_04_WORKDIR_CLR.Size = New System.Drawing.Size(58, 20)
        Me.Button_CUS_04_WORKDIR_CLR.TabIndex = 5067
        Me.Button_CUS_04_WORKDIR_CLR.Text = "Clear"
        Me.Button_CUS_04_WORKDIR_CLR.UseCompatibleTextRendering = True
        Me.Button_CUS_04_WORKDIR_CLR.UseVisualStyleBackColor = True
        '
        'Button_CUS_03_WORKDIR_CLR
        '
        Me.Button_CUS_03_WORKDIR_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_03_WORKDIR_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_03_WORKDIR_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_03_WORKDIR_CLR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_03_WORKDIR_CLR.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_03_WORKDIR_CLR.Location = New System.Drawing.Point(1072, 233)
        Me.Button_CUS_03_WORKDIR_CLR.Name = "Button_CUS_03_WORKDIR_CLR"
        Me.Button_CUS_03_WORKDIR_CLR.Size = New System.Drawing.Size(58, 20)
        Me.Button_CUS_03_WORKDIR_CLR.TabIndex = 5060
        Me.Button_CUS_03_WORKDIR_CLR.Text = "Clear"
        Me.Button_CUS_03_WORKDIR_CLR.UseCompatibleTextRendering = True
        Me.Button_CUS_03_WORKDIR_CLR.UseVisualStyleBackColor = True
        '
        'Button_CUS_02_WORKDIR_CLR
        '
        Me.Button_CUS_02_WORKDIR_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_02_WORKDIR_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_02_WORKDIR_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_02_WORKDIR_CLR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_02_WORKDIR_CLR.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_02_WORKDIR_CLR.Location = New System.Drawing.Point(1072, 212)
        Me.Button_CUS_02_WORKDIR_CLR.Name = "Button_CUS_02_WORKDIR_CLR"
        Me.Button_CUS_02_WORKDIR_CLR.Size = New System.Drawing.Size(58, 20)
        Me.Button_CUS_02_WORKDIR_CLR.TabIndex = 5053
        Me.Button_CUS_02_WORKDIR_CLR.Text = "Clear"
        Me.Button_CUS_02_WORKDIR_CLR.UseCompatibleTextRendering = True
        Me.Button_CUS_02_WORKDIR_CLR.UseVisualStyleBackColor = True
        '
        'Button_CUS_01_WORKDIR_CLR
        '
        Me.Button_CUS_01_WORKDIR_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_01_WORKDIR_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_01_WORKDIR_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_01_WORKDIR_CLR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_01_WORKDIR_CLR.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_01_WORKDIR_CLR.Location = New System.Drawing.Point(1072, 191)
        Me.Button_CUS_01_WORKDIR_CLR.Name = "Button_CUS_01_WORKDIR_CLR"
        Me.Button_CUS_01_WORKDIR_CLR.Size = New System.Drawing.Size(58, 20)
        Me.Button_CUS_01_WORKDIR_CLR.TabIndex = 5046
        Me.Button_CUS_01_WORKDIR_CLR.Text = "Clear"
        Me.Button_CUS_01_WORKDIR_CLR.UseCompatibleTextRendering = True
        Me.Button_CUS_01_WORKDIR_CLR.UseVisualStyleBackColor = True
        '
        'Button_CUS_05_WORKDIR
        '
        Me.Button_CUS_05_WORKDIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_05_WORKDIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_05_WORKDIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_05_WORKDIR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_05_WORKDIR.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_05_WORKDIR.Location = New System.Drawing.Point(1009, 275)
        Me.Button_CUS_05_WORKDIR.Name = "Button_CUS_05_WORKDIR"
        Me.Button_CUS_05_WORKDIR.Size = New System.Drawing.Size(58, 20)
        Me.Button_CUS_05_WORKDIR.TabIndex = 5073
        Me.Button_CUS_05_WORKDIR.Text = "Start In"
        Me.Button_CUS_05_WORKDIR.UseCompatibleTextRendering = True
        Me.Button_CUS_05_WORKDIR.UseVisualStyleBackColor = True
        '
        'Button_CUS_04_WORKDIR
        '
        Me.Button_CUS_04_WORKDIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_04_WORKDIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_04_WORKDIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_04_WORKDIR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_04_WORKDIR.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_04_WORKDIR.Location = New System.Drawing.Point(1009, 254)
        Me.Button_CUS_04_WORKDIR.Name = "Button_CUS_04_WORKDIR"
        Me.Button_CUS_04_WORKDIR.Size = New System.Drawing.Size(58, 20)
        Me.Button_CUS_04_WORKDIR.TabIndex = 5066
        Me.Button_CUS_04_WORKDIR.Text = "Start In"
        Me.Button_CUS_04_WORKDIR.UseCompatibleTextRendering = True
        Me.Button_CUS_04_WORKDIR.UseVisualStyleBackColor = True
        '
        'Button_CUS_03_WORKDIR
        '
        Me.Button_CUS_03_WORKDIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_03_WORKDIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_03_WORKDIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_03_WORKDIR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_03_WORKDIR.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_03_WORKDIR.Location = New System.Drawing.Point(1009, 233)
        Me.Button_CUS_03_WORKDIR.Name = "Button_CUS_03_WORKDIR"
        Me.Button_CUS_03_WORKDIR.Size = New System.Drawing.Size(58, 20)
        Me.Button_CUS_03_WORKDIR.TabIndex = 5059
        Me.Button_CUS_03_WORKDIR.Text = "Start In"
        Me.Button_CUS_03_WORKDIR.UseCompatibleTextRendering = True
        Me.Button_CUS_03_WORKDIR.UseVisualStyleBackColor = True
        '
        'Button_CUS_02_WORKDIR
        '
        Me.Button_CUS_02_WORKDIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_02_WORKDIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_02_WORKDIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_02_WORKDIR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_02_WORKDIR.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_02_WORKDIR.Location = New System.Drawing.Point(1009, 212)
        Me.Button_CUS_02_WORKDIR.Name = "Button_CUS_02_WORKDIR"
        Me.Button_CUS_02_WORKDIR.Size = New System.Drawing.Size(58, 20)
        Me.Button_CUS_02_WORKDIR.TabIndex = 5052
        Me.Button_CUS_02_WORKDIR.Text = "Start In"
        Me.Button_CUS_02_WORKDIR.UseCompatibleTextRendering = True
        Me.Button_CUS_02_WORKDIR.UseVisualStyleBackColor = True
        '
        'Button_CUS_01_WORKDIR
        '
        Me.Button_CUS_01_WORKDIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_01_WORKDIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_01_WORKDIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_01_WORKDIR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_01_WORKDIR.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_01_WORKDIR.Location = New System.Drawing.Point(1009, 191)
        Me.Button_CUS_01_WORKDIR.Name = "Button_CUS_01_WORKDIR"
        Me.Button_CUS_01_WORKDIR.Size = New System.Drawing.Size(58, 20)
        Me.Button_CUS_01_WORKDIR.TabIndex = 5045
        Me.Button_CUS_01_WORKDIR.Text = "Start In"
        Me.Button_CUS_01_WORKDIR.UseCompatibleTextRendering = True
        Me.Button_CUS_01_WORKDIR.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY
        '
        Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY.IsDerivedStyle = True
        Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY.Location = New System.Drawing.Point(10, 132)
        Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY.Name = "MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY"
        Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY.Size = New System.Drawing.Size(330, 20)
        Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY.TabIndex = 1394
        Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY.Text = "Minimize App to System Tray (Default is Off)"
        Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_APPSETTINGS_MINIMIZE_TO_TRAY.ThemeName = "MetroLight"
        '
        'Button_RENAME_CUS_05_1
        '
        Me.Button_RENAME_CUS_05_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_RENAME_CUS_05_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_RENAME_CUS_05_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_RENAME_CUS_05_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_RENAME_CUS_05_1.ForeColor = System.Drawing.Color.Black
        Me.Button_RENAME_CUS_05_1.Location = New System.Drawing.Point(869, 275)
        Me.Button_RENAME_CUS_05_1.Name = "Button_RENAME_CUS_05_1"
        Me.Button_RENAME_CUS_05_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_RENAME_CUS_05_1.TabIndex = 5071
        Me.Button_RENAME_CUS_05_1.Text = "Rename"
        Me.Button_RENAME_CUS_05_1.UseCompatibleTextRendering = True
        Me.Button_RENAME_CUS_05_1.UseVisualStyleBackColor = True
        '
        'Button_RENAME_CUS_04_1
        '
        Me.Button_RENAME_CUS_04_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_RENAME_CUS_04_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_RENAME_CUS_04_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_RENAME_CUS_04_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_RENAME_CUS_04_1.ForeColor = System.Drawing.Color.Black
        Me.Button_RENAME_CUS_04_1.Location = New System.Drawing.Point(869, 254)
        Me.Button_RENAME_CUS_04_1.Name = "Button_RENAME_CUS_04_1"
        Me.Button_RENAME_CUS_04_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_RENAME_CUS_04_1.TabIndex = 5064
        Me.Button_RENAME_CUS_04_1.Text = "Rename"
        Me.Button_RENAME_CUS_04_1.UseCompatibleTextRendering = True
        Me.Button_RENAME_CUS_04_1.UseVisualStyleBackColor = True
        '
        'Button_RENAME_CUS_03_1
        '
        Me.Button_RENAME_CUS_03_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_RENAME_CUS_03_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_RENAME_CUS_03_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_RENAME_CUS_03_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_RENAME_CUS_03_1.ForeColor = System.Drawing.Color.Black
        Me.Button_RENAME_CUS_03_1.Location = New System.Drawing.Point(869, 233)
        Me.Button_RENAME_CUS_03_1.Name = "Button_RENAME_CUS_03_1"
        Me.Button_RENAME_CUS_03_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_RENAME_CUS_03_1.TabIndex = 5057
        Me.Button_RENAME_CUS_03_1.Text = "Rename"
        Me.Button_RENAME_CUS_03_1.UseCompatibleTextRendering = True
        Me.Button_RENAME_CUS_03_1.UseVisualStyleBackColor = True
        '
        'Button_RENAME_CUS_02_1
        '
        Me.Button_RENAME_CUS_02_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_RENAME_CUS_02_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_RENAME_CUS_02_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_RENAME_CUS_02_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_RENAME_CUS_02_1.ForeColor = System.Drawing.Color.Black
        Me.Button_RENAME_CUS_02_1.Location = New System.Drawing.Point(869, 212)
        Me.Button_RENAME_CUS_02_1.Name = "Button_RENAME_CUS_02_1"
        Me.Button_RENAME_CUS_02_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_RENAME_CUS_02_1.TabIndex = 5050
        Me.Button_RENAME_CUS_02_1.Text = "Rename"
        Me.Button_RENAME_CUS_02_1.UseCompatibleTextRendering = True
        Me.Button_RENAME_CUS_02_1.UseVisualStyleBackColor = True
        '
        'Button_RENAME_CUS_01_1
        '
        Me.Button_RENAME_CUS_01_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_RENAME_CUS_01_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_RENAME_CUS_01_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_RENAME_CUS_01_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_RENAME_CUS_01_1.ForeColor = System.Drawing.Color.Black
        Me.Button_RENAME_CUS_01_1.Location = New System.Drawing.Point(869, 191)
        Me.Button_RENAME_CUS_01_1.Name = "Button_RENAME_CUS_01_1"
        Me.Button_RENAME_CUS_01_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_RENAME_CUS_01_1.TabIndex = 5043
        Me.Button_RENAME_CUS_01_1.Text = "Rename"
        Me.Button_RENAME_CUS_01_1.UseCompatibleTextRendering = True
        Me.Button_RENAME_CUS_01_1.UseVisualStyleBackColor = True
        '
        'Button_CUS_05_PARAMS_1
        '
        Me.Button_CUS_05_PARAMS_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_05_PARAMS_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_05_PARAMS_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_05_PARAMS_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_05_PARAMS_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_05_PARAMS_1.Location = New System.Drawing.Point(939, 275)
        Me.Button_CUS_05_PARAMS_1.Name = "Button_CUS_05_PARAMS_1"
        Me.Button_CUS_05_PARAMS_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_CUS_05_PARAMS_1.TabIndex = 5072
        Me.Button_CUS_05_PARAMS_1.Text = "Params"
        Me.Button_CUS_05_PARAMS_1.UseCompatibleTextRendering = True
        Me.Button_CUS_05_PARAMS_1.UseVisualStyleBackColor = True
        '
        'Button_CUS_04_PARAMS_1
        '
        Me.Button_CUS_04_PARAMS_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_04_PARAMS_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_04_PARAMS_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_04_PARAMS_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_04_PARAMS_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_04_PARAMS_1.Location = New System.Drawing.Point(939, 254)
        Me.Button_CUS_04_PARAMS_1.Name = "Button_CUS_04_PARAMS_1"
        Me.Button_CUS_04_PARAMS_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_CUS_04_PARAMS_1.TabIndex = 5065
        Me.Button_CUS_04_PARAMS_1.Text = "Params"
        Me.Button_CUS_04_PARAMS_1.UseCompatibleTextRendering = True
        Me.Button_CUS_04_PARAMS_1.UseVisualStyleBackColor = True
        '
        'Button_CUS_03_PARAMS_1
        '
        Me.Button_CUS_03_PARAMS_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_03_PARAMS_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_03_PARAMS_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_03_PARAMS_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_03_PARAMS_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_03_PARAMS_1.Location = New System.Drawing.Point(939, 233)
        Me.Button_CUS_03_PARAMS_1.Name = "Button_CUS_03_PARAMS_1"
        Me.Button_CUS_03_PARAMS_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_CUS_03_PARAMS_1.TabIndex = 5058
        Me.Button_CUS_03_PARAMS_1.Text = "Params"
        Me.Button_CUS_03_PARAMS_1.UseCompatibleTextRendering = True
        Me.Button_CUS_03_PARAMS_1.UseVisualStyleBackColor = True
        '
        'Button_CUS_02_PARAMS_1
        '
        Me.Button_CUS_02_PARAMS_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_02_PARAMS_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_02_PARAMS_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_02_PARAMS_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_02_PARAMS_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_02_PARAMS_1.Location = New System.Drawing.Point(939, 212)
        Me.Button_CUS_02_PARAMS_1.Name = "Button_CUS_02_PARAMS_1"
        Me.Button_CUS_02_PARAMS_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_CUS_02_PARAMS_1.TabIndex = 5051
        Me.Button_CUS_02_PARAMS_1.Text = "Params"
        Me.Button_CUS_02_PARAMS_1.UseCompatibleTextRendering = True
        Me.Button_CUS_02_PARAMS_1.UseVisualStyleBackColor = True
        '
        'Button_CUS_01_PARAMS_1
        '
        Me.Button_CUS_01_PARAMS_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CUS_01_PARAMS_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CUS_01_PARAMS_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CUS_01_PARAMS_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CUS_01_PARAMS_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CUS_01_PARAMS_1.Location = New System.Drawing.Point(939, 191)
        Me.Button_CUS_01_PARAMS_1.Name = "Button_CUS_01_PARAMS_1"
        Me.Button_CUS_01_PARAMS_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_CUS_01_PARAMS_1.TabIndex = 5044
        Me.Button_CUS_01_PARAMS_1.Text = "Params"
        Me.Button_CUS_01_PARAMS_1.UseCompatibleTextRendering = True
        Me.Button_CUS_01_PARAMS_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_CUS_05_1
        '
        Me.Button_CLEAR_CUS_05_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_CUS_05_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_CUS_05_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_CUS_05_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_CUS_05_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_CUS_05_1.Location = New System.Drawing.Point(806, 275)
        Me.Button_CLEAR_CUS_05_1.Name = "Button_CLEAR_CUS_05_1"
        Me.Button_CLEAR_CUS_05_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_CUS_05_1.TabIndex = 5070
        Me.Button_CLEAR_CUS_05_1.Text = "Clear"
        Me.Button_CLEAR_CUS_05_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_CUS_05_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_CUS_05_1
        '
        Me.Button_BROWSE_CUS_05_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_CUS_05_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_CUS_05_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_CUS_05_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_CUS_05_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_CUS_05_1.Location = New System.Drawing.Point(736, 275)
        Me.Button_BROWSE_CUS_05_1.Name = "Button_BROWSE_CUS_05_1"
        Me.Button_BROWSE_CUS_05_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_CUS_05_1.TabIndex = 5069
        Me.Button_BROWSE_CUS_05_1.Text = "Browse"
        Me.Button_BROWSE_CUS_05_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_CUS_05_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_CUS_04_1
        '
        Me.Button_CLEAR_CUS_04_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_CUS_04_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_CUS_04_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_CUS_04_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_CUS_04_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_CUS_04_1.Location = New System.Drawing.Point(806, 254)
        Me.Button_CLEAR_CUS_04_1.Name = "Button_CLEAR_CUS_04_1"
        Me.Button_CLEAR_CUS_04_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_CUS_04_1.TabIndex = 5063
        Me.Button_CLEAR_CUS_04_1.Text = "Clear"
        Me.Button_CLEAR_CUS_04_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_CUS_04_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_CUS_04_1
        '
        Me.Button_BROWSE_CUS_04_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_CUS_04_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_CUS_04_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_CUS_04_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_CUS_04_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_CUS_04_1.Location = New System.Drawing.Point(736, 254)
        Me.Button_BROWSE_CUS_04_1.Name = "Button_BROWSE_CUS_04_1"
        Me.Button_BROWSE_CUS_04_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_CUS_04_1.TabIndex = 5062
        Me.Button_BROWSE_CUS_04_1.Text = "Browse"
        Me.Button_BROWSE_CUS_04_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_CUS_04_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_CUS_03_1
        '
        Me.Button_CLEAR_CUS_03_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_CUS_03_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_CUS_03_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_CUS_03_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_CUS_03_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_CUS_03_1.Location = New System.Drawing.Point(806, 233)
        Me.Button_CLEAR_CUS_03_1.Name = "Button_CLEAR_CUS_03_1"
        Me.Button_CLEAR_CUS_03_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_CUS_03_1.TabIndex = 5056
        Me.Button_CLEAR_CUS_03_1.Text = "Clear"
        Me.Button_CLEAR_CUS_03_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_CUS_03_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_CUS_03_1
        '
        Me.Button_BROWSE_CUS_03_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_CUS_03_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_CUS_03_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_CUS_03_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_CUS_03_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_CUS_03_1.Location = New System.Drawing.Point(736, 233)
        Me.Button_BROWSE_CUS_03_1.Name = "Button_BROWSE_CUS_03_1"
        Me.Button_BROWSE_CUS_03_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_CUS_03_1.TabIndex = 5055
        Me.Button_BROWSE_CUS_03_1.Text = "Browse"
        Me.Button_BROWSE_CUS_03_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_CUS_03_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_CUS_02_1
        '
        Me.Button_CLEAR_CUS_02_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_CUS_02_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_CUS_02_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_CUS_02_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_CUS_02_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_CUS_02_1.Location = New System.Drawing.Point(806, 212)
        Me.Button_CLEAR_CUS_02_1.Name = "Button_CLEAR_CUS_02_1"
        Me.Button_CLEAR_CUS_02_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_CUS_02_1.TabIndex = 5049
        Me.Button_CLEAR_CUS_02_1.Text = "Clear"
        Me.Button_CLEAR_CUS_02_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_CUS_02_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_CUS_02_1
        '
        Me.Button_BROWSE_CUS_02_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_CUS_02_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_CUS_02_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_CUS_02_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_CUS_02_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_CUS_02_1.Location = New System.Drawing.Point(736, 212)
        Me.Button_BROWSE_CUS_02_1.Name = "Button_BROWSE_CUS_02_1"
        Me.Button_BROWSE_CUS_02_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_CUS_02_1.TabIndex = 5048
        Me.Button_BROWSE_CUS_02_1.Text = "Browse"
        Me.Button_BROWSE_CUS_02_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_CUS_02_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_CUS_01_1
        '
        Me.Button_CLEAR_CUS_01_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_CUS_01_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_CUS_01_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_CUS_01_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_CUS_01_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_CUS_01_1.Location = New System.Drawing.Point(806, 191)
        Me.Button_CLEAR_CUS_01_1.Name = "Button_CLEAR_CUS_01_1"
        Me.Button_CLEAR_CUS_01_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_CUS_01_1.TabIndex = 5042
        Me.Button_CLEAR_CUS_01_1.Text = "Clear"
        Me.Button_CLEAR_CUS_01_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_CUS_01_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_CUS_01_1
        '
        Me.Button_BROWSE_CUS_01_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_CUS_01_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_CUS_01_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_CUS_01_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_CUS_01_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_CUS_01_1.Location = New System.Drawing.Point(736, 191)
        Me.Button_BROWSE_CUS_01_1.Name = "Button_BROWSE_CUS_01_1"
        Me.Button_BROWSE_CUS_01_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_CUS_01_1.TabIndex = 5041
        Me.Button_BROWSE_CUS_01_1.Text = "Browse"
        Me.Button_BROWSE_CUS_01_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_CUS_01_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_OPENXR_TOOLKIT_1
        '
        Me.Button_CLEAR_OPENXR_TOOLKIT_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_OPENXR_TOOLKIT_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_OPENXR_TOOLKIT_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_OPENXR_TOOLKIT_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_OPENXR_TOOLKIT_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_OPENXR_TOOLKIT_1.Location = New System.Drawing.Point(806, 170)
        Me.Button_CLEAR_OPENXR_TOOLKIT_1.Name = "Button_CLEAR_OPENXR_TOOLKIT_1"
        Me.Button_CLEAR_OPENXR_TOOLKIT_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_OPENXR_TOOLKIT_1.TabIndex = 5039
        Me.Button_CLEAR_OPENXR_TOOLKIT_1.Text = "Clear"
        Me.Button_CLEAR_OPENXR_TOOLKIT_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_OPENXR_TOOLKIT_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_OPENXR_TOOLKIT_1
        '
        Me.Button_BROWSE_OPENXR_TOOLKIT_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_OPENXR_TOOLKIT_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_OPENXR_TOOLKIT_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_OPENXR_TOOLKIT_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_OPENXR_TOOLKIT_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_OPENXR_TOOLKIT_1.Location = New System.Drawing.Point(736, 170)
        Me.Button_BROWSE_OPENXR_TOOLKIT_1.Name = "Button_BROWSE_OPENXR_TOOLKIT_1"
        Me.Button_BROWSE_OPENXR_TOOLKIT_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_OPENXR_TOOLKIT_1.TabIndex = 5038
        Me.Button_BROWSE_OPENXR_TOOLKIT_1.Text = "Browse"
        Me.Button_BROWSE_OPENXR_TOOLKIT_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_OPENXR_TOOLKIT_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_OPENXR_1
        '
        Me.Button_CLEAR_OPENXR_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_OPENXR_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_OPENXR_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_OPENXR_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_OPENXR_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_OPENXR_1.Location = New System.Drawing.Point(806, 149)
        Me.Button_CLEAR_OPENXR_1.Name = "Button_CLEAR_OPENXR_1"
        Me.Button_CLEAR_OPENXR_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_OPENXR_1.TabIndex = 5036
        Me.Button_CLEAR_OPENXR_1.Text = "Clear"
        Me.Button_CLEAR_OPENXR_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_OPENXR_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_OPENXR_1
        '
        Me.Button_BROWSE_OPENXR_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_OPENXR_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_OPENXR_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_OPENXR_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_OPENXR_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_OPENXR_1.Location = New System.Drawing.Point(736, 149)
        Me.Button_BROWSE_OPENXR_1.Name = "Button_BROWSE_OPENXR_1"
        Me.Button_BROWSE_OPENXR_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_OPENXR_1.TabIndex = 5035
        Me.Button_BROWSE_OPENXR_1.Text = "Browse"
        Me.Button_BROWSE_OPENXR_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_OPENXR_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_STEAM_1
        '
        Me.Button_CLEAR_STEAM_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_STEAM_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_STEAM_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_STEAM_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_STEAM_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_STEAM_1.Location = New System.Drawing.Point(806, 128)
        Me.Button_CLEAR_STEAM_1.Name = "Button_CLEAR_STEAM_1"
        Me.Button_CLEAR_STEAM_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_STEAM_1.TabIndex = 5033
        Me.Button_CLEAR_STEAM_1.Text = "Clear"
        Me.Button_CLEAR_STEAM_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_STEAM_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_STEAMVR_1
        '
        Me.Button_BROWSE_STEAMVR_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_STEAMVR_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_STEAMVR_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_STEAMVR_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_STEAMVR_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_STEAMVR_1.Location = New System.Drawing.Point(736, 128)
        Me.Button_BROWSE_STEAMVR_1.Name = "Button_BROWSE_STEAMVR_1"
        Me.Button_BROWSE_STEAMVR_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_STEAMVR_1.TabIndex = 5032
        Me.Button_BROWSE_STEAMVR_1.Text = "Browse"
        Me.Button_BROWSE_STEAMVR_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_STEAMVR_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_OCULUS_1
        '
        Me.Button_CLEAR_OCULUS_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_OCULUS_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_OCULUS_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_OCULUS_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_OCULUS_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_OCULUS_1.Location = New System.Drawing.Point(806, 107)
        Me.Button_CLEAR_OCULUS_1.Name = "Button_CLEAR_OCULUS_1"
        Me.Button_CLEAR_OCULUS_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_OCULUS_1.TabIndex = 5030
        Me.Button_CLEAR_OCULUS_1.Text = "Clear"
        Me.Button_CLEAR_OCULUS_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_OCULUS_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_OCULUSVR_1
        '
        Me.Button_BROWSE_OCULUSVR_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_OCULUSVR_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_OCULUSVR_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_OCULUSVR_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_OCULUSVR_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_OCULUSVR_1.Location = New System.Drawing.Point(736, 107)
        Me.Button_BROWSE_OCULUSVR_1.Name = "Button_BROWSE_OCULUSVR_1"
        Me.Button_BROWSE_OCULUSVR_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_OCULUSVR_1.TabIndex = 5029
        Me.Button_BROWSE_OCULUSVR_1.Text = "Browse"
        Me.Button_BROWSE_OCULUSVR_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_OCULUSVR_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_SRS_1
        '
        Me.Button_CLEAR_SRS_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_SRS_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_SRS_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_SRS_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_SRS_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_SRS_1.Location = New System.Drawing.Point(806, 86)
        Me.Button_CLEAR_SRS_1.Name = "Button_CLEAR_SRS_1"
        Me.Button_CLEAR_SRS_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_SRS_1.TabIndex = 5027
        Me.Button_CLEAR_SRS_1.Text = "Clear"
        Me.Button_CLEAR_SRS_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_SRS_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_SRS_1
        '
        Me.Button_BROWSE_SRS_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_SRS_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_SRS_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_SRS_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_SRS_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_SRS_1.Location = New System.Drawing.Point(736, 86)
        Me.Button_BROWSE_SRS_1.Name = "Button_BROWSE_SRS_1"
        Me.Button_BROWSE_SRS_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_SRS_1.TabIndex = 5026
        Me.Button_BROWSE_SRS_1.Text = "Browse"
        Me.Button_BROWSE_SRS_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_SRS_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_TACVIEW_1
        '
        Me.Button_CLEAR_TACVIEW_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_TACVIEW_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_TACVIEW_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_TACVIEW_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_TACVIEW_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_TACVIEW_1.Location = New System.Drawing.Point(806, 65)
        Me.Button_CLEAR_TACVIEW_1.Name = "Button_CLEAR_TACVIEW_1"
        Me.Button_CLEAR_TACVIEW_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_TACVIEW_1.TabIndex = 5024
        Me.Button_CLEAR_TACVIEW_1.Text = "Clear"
        Me.Button_CLEAR_TACVIEW_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_TACVIEW_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_TACVIEW_1
        '
        Me.Button_BROWSE_TACVIEW_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_TACVIEW_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_TACVIEW_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_TACVIEW_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_TACVIEW_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_TACVIEW_1.Location = New System.Drawing.Point(736, 65)
        Me.Button_BROWSE_TACVIEW_1.Name = "Button_BROWSE_TACVIEW_1"
        Me.Button_BROWSE_TACVIEW_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_TACVIEW_1.TabIndex = 5023
        Me.Button_BROWSE_TACVIEW_1.Text = "Browse"
        Me.Button_BROWSE_TACVIEW_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_TACVIEW_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_TRACKIR_1
        '
        Me.Button_CLEAR_TRACKIR_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_TRACKIR_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_TRACKIR_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_TRACKIR_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_TRACKIR_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_TRACKIR_1.Location = New System.Drawing.Point(806, 44)
        Me.Button_CLEAR_TRACKIR_1.Name = "Button_CLEAR_TRACKIR_1"
        Me.Button_CLEAR_TRACKIR_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_TRACKIR_1.TabIndex = 5021
        Me.Button_CLEAR_TRACKIR_1.Text = "Clear"
        Me.Button_CLEAR_TRACKIR_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_TRACKIR_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_TRACKIR_1
        '
        Me.Button_BROWSE_TRACKIR_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_TRACKIR_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_TRACKIR_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_TRACKIR_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_TRACKIR_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_TRACKIR_1.Location = New System.Drawing.Point(736, 44)
        Me.Button_BROWSE_TRACKIR_1.Name = "Button_BROWSE_TRACKIR_1"
        Me.Button_BROWSE_TRACKIR_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_TRACKIR_1.TabIndex = 5020
        Me.Button_BROWSE_TRACKIR_1.Text = "Browse"
        Me.Button_BROWSE_TRACKIR_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_TRACKIR_1.UseVisualStyleBackColor = True
        '
        'Button_CLEAR_TEAMSPEAK_1
        '
        Me.Button_CLEAR_TEAMSPEAK_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CLEAR_TEAMSPEAK_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CLEAR_TEAMSPEAK_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CLEAR_TEAMSPEAK_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CLEAR_TEAMSPEAK_1.ForeColor = System.Drawing.Color.Black
        Me.Button_CLEAR_TEAMSPEAK_1.Location = New System.Drawing.Point(806, 23)
        Me.Button_CLEAR_TEAMSPEAK_1.Name = "Button_CLEAR_TEAMSPEAK_1"
        Me.Button_CLEAR_TEAMSPEAK_1.Size = New System.Drawing.Size(58, 20)
        Me.Button_CLEAR_TEAMSPEAK_1.TabIndex = 5018
        Me.Button_CLEAR_TEAMSPEAK_1.Text = "Clear"
        Me.Button_CLEAR_TEAMSPEAK_1.UseCompatibleTextRendering = True
        Me.Button_CLEAR_TEAMSPEAK_1.UseVisualStyleBackColor = True
        '
        'Button_BROWSE_TEAMSPEAK_1
        '
        Me.Button_BROWSE_TEAMSPEAK_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BROWSE_TEAMSPEAK_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BROWSE_TEAMSPEAK_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BROWSE_TEAMSPEAK_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_BROWSE_TEAMSPEAK_1.ForeColor = System.Drawing.Color.Black
        Me.Button_BROWSE_TEAMSPEAK_1.Location = New System.Drawing.Point(736, 23)
        Me.Button_BROWSE_TEAMSPEAK_1.Name = "Button_BROWSE_TEAMSPEAK_1"
        Me.Button_BROWSE_TEAMSPEAK_1.Size = New System.Drawing.Size(65, 20)
        Me.Button_BROWSE_TEAMSPEAK_1.TabIndex = 5017
        Me.Button_BROWSE_TEAMSPEAK_1.Text = "Browse"
        Me.Button_BROWSE_TEAMSPEAK_1.UseCompatibleTextRendering = True
        Me.Button_BROWSE_TEAMSPEAK_1.UseVisualStyleBackColor = True
        '
        'Button_UserP_CUST_FOLDER_BUTTON
        '
        Me.Button_UserP_CUST_FOLDER_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UserP_CUST_FOLDER_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UserP_CUST_FOLDER_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UserP_CUST_FOLDER_BUTTON.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_UserP_CUST_FOLDER_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.Button_UserP_CUST_FOLDER_BUTTON.Location = New System.Drawing.Point(244, 348)
        Me.Button_UserP_CUST_FOLDER_BUTTON.Name = "Button_UserP_CUST_FOLDER_BUTTON"
        Me.Button_UserP_CUST_FOLDER_BUTTON.Size = New System.Drawing.Size(70, 22)
        Me.Button_UserP_CUST_FOLDER_BUTTON.TabIndex = 5014
        Me.Button_UserP_CUST_FOLDER_BUTTON.Text = "Browse"
        Me.ToolTip1.SetToolTip(Me.Button_UserP_CUST_FOLDER_BUTTON, "Browse to Path for Alternate User Profile Folder")
        Me.Button_UserP_CUST_FOLDER_BUTTON.UseCompatibleTextRendering = True
        Me.Button_UserP_CUST_FOLDER_BUTTON.UseVisualStyleBackColor = True
        '
        'Button_UserP_CUST_BUTTON_CLR_FOLDER
        '
        Me.Button_UserP_CUST_BUTTON_CLR_FOLDER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UserP_CUST_BUTTON_CLR_FOLDER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UserP_CUST_BUTTON_CLR_FOLDER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UserP_CUST_BUTTON_CLR_FOLDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_UserP_CUST_BUTTON_CLR_FOLDER.ForeColor = System.Drawing.Color.Black
        Me.Button_UserP_CUST_BUTTON_CLR_FOLDER.Location = New System.Drawing.Point(320, 348)
        Me.Button_UserP_CUST_BUTTON_CLR_FOLDER.Name = "Button_UserP_CUST_BUTTON_CLR_FOLDER"
        Me.Button_UserP_CUST_BUTTON_CLR_FOLDER.Size = New System.Drawing.Size(70, 22)
        Me.Button_UserP_CUST_BUTTON_CLR_FOLDER.TabIndex = 5015
        Me.Button_UserP_CUST_BUTTON_CLR_FOLDER.Text = "Clear"
        Me.ToolTip1.SetToolTip(Me.Button_UserP_CUST_BUTTON_CLR_FOLDER, "Clear Custom User Profile Folder")
        Me.Button_UserP_CUST_BUTTON_CLR_FOLDER.UseCompatibleTextRendering = True
        Me.Button_UserP_CUST_BUTTON_CLR_FOLDER.UseVisualStyleBackColor = True
        '
        'Button_THEME_APPLY
        '
        Me.Button_THEME_APPLY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_THEME_APPLY.ContextMenuStrip = Me.ContextMenuStrip_THEMES
        Me.Button_THEME_APPLY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_THEME_APPLY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_THEME_APPLY.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_THEME_APPLY.ForeColor = System.Drawing.Color.Black
        Me.Button_THEME_APPLY.Location = New System.Drawing.Point(281, 21)
        Me.Button_THEME_APPLY.Name = "Button_THEME_APPLY"
        Me.Button_THEME_APPLY.Size = New System.Drawing.Size(109, 24)
        Me.Button_THEME_APPLY.TabIndex = 5001
        Me.Button_THEME_APPLY.Text = "Change Theme"
        Me.ToolTip1.SetToolTip(Me.Button_THEME_APPLY, "Left Click to Apply Theme / Right Click to See Previews")
        Me.Button_THEME_APPLY.UseCompatibleTextRendering = True
        Me.Button_THEME_APPLY.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip_THEMES
        '
        Me.ContextMenuStrip_THEMES.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.THEME_LIGHT_ToolStripMenuItem, Me.THEME_DARK_ToolStripMenuItem, Me.THEME_MSNEDTR_ToolStripMenuItem, Me.THEME_SOFTBLUE_ToolStripMenuItem, Me.THEME_ARMY_ToolStripMenuItem, Me.THEME_STEEL_ToolStripMenuItem, Me.THEME_TRON_ToolStripMenuItem, Me.THEME_USN_ToolStripMenuItem, Me.THEME_USAF_ToolStripMenuItem, Me.THEME_MATRIX_ToolStripMenuItem, Me.THEME_USNF_ToolStripMenuItem, Me.THEME_TEAMRED_ToolStripMenuItem})
        Me.ContextMenuStrip_THEMES.Name = "ContextMenuStrip_THEMES"
        Me.ContextMenuStrip_THEMES.Size = New System.Drawing.Size(192, 268)
        '
        'THEME_LIGHT_ToolStripMenuItem
        '
        Me.THEME_LIGHT_ToolStripMenuItem.Image = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.ICON_REPAIR_LIGHT
        Me.THEME_LIGHT_ToolStripMenuItem.Name = "THEME_LIGHT_ToolStripMenuItem"
        Me.THEME_LIGHT_ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.THEME_LIGHT_ToolStripMenuItem.Text = "Theme: Light"
        Me.THEME_LIGHT_ToolStripMenuItem.ToolTipText = "Apply Theme: Light"
        '
        'THEME_DARK_ToolStripMenuItem
        '
        Me.THEME_DARK_ToolStripMenuItem.Image = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.ICON_REPAIR_DARK
        Me.THEME_DARK_ToolStripMenuItem.Name = "THEME_DARK_ToolStripMenuItem"
        Me.THEME_DARK_ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.THEME_DARK_ToolStripMenuItem.Text = "Theme: Dark"

    End Sub

End Class
