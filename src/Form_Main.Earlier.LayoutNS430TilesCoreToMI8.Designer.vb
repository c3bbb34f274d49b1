Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart39()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        '
        'Button6
        '
        Me.Button6.TabIndex = 1484
        Me.Button6.TabStop = False
        Me.Button6.Tag = "MODULE"
        Me.Button6.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button6, "DCS: Super Carrier Nimitz Class Assests Pack")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TAB_CONTROL_MODULE_TECHNOLOGIES
        '
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.Controls.Add(Me.FLOW_PANEL_GPS)
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.Font = Nothing
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.Name = "TAB_CONTROL_MODULE_TECHNOLOGIES"
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.TabIndex = 4
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.Text = "GPS Technology"
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.ToolTipText = Nothing
        '
        'FLOW_PANEL_GPS
        '
        Me.FLOW_PANEL_GPS.Controls.Add(Me.Panel_GPS_CORE)
        Me.FLOW_PANEL_GPS.Controls.Add(Me.Panel_GPS_L39C)
        Me.FLOW_PANEL_GPS.Controls.Add(Me.Panel_GPS_C101CC)
        Me.FLOW_PANEL_GPS.Controls.Add(Me.Panel_GPS_C101EB)
        Me.FLOW_PANEL_GPS.Controls.Add(Me.Panel_GPS_MI8MTV2)
        Me.FLOW_PANEL_GPS.Controls.Add(Me.Panel_GPS_SA342)
        Me.FLOW_PANEL_GPS.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_GPS.Name = "FLOW_PANEL_GPS"
        Me.FLOW_PANEL_GPS.Size = New System.Drawing.Size(1213, 403)
        Me.FLOW_PANEL_GPS.TabIndex = 1493
        '
        'Panel_GPS_CORE
        '
        Me.Panel_GPS_CORE.Controls.Add(Me.Button_INSTALL_NS430CORE)
        Me.Panel_GPS_CORE.Controls.Add(Me.Button_UNINSTALL_NS430CORE)
        Me.Panel_GPS_CORE.Controls.Add(Me.Button_MANUAL_NS430CORE)
        Me.Panel_GPS_CORE.Controls.Add(Me.Button_SHOP_NS430CORE)
        Me.Panel_GPS_CORE.Controls.Add(Me.MetroSetCheckBox_NS430CORE)
        Me.Panel_GPS_CORE.Controls.Add(Me.Button_STEAM_GPSCORE)
        Me.Panel_GPS_CORE.Controls.Add(Me.Button_NS430CORE)
        Me.Panel_GPS_CORE.Location = New System.Drawing.Point(3, 3)
        Me.Panel_GPS_CORE.Name = "Panel_GPS_CORE"
        Me.Panel_GPS_CORE.Size = New System.Drawing.Size(195, 286)
        Me.Panel_GPS_CORE.TabIndex = 1487
        Me.Panel_GPS_CORE.Tag = "DCS, Eagle Dynamics"
        '
        'Button_INSTALL_NS430CORE
        '
        Me.Button_INSTALL_NS430CORE.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_NS430CORE.BackgroundImage = CType(resources.GetObject("Button_INSTALL_NS430CORE.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_NS430CORE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_NS430CORE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_NS430CORE.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_NS430CORE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_NS430CORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_NS430CORE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_NS430CORE.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_NS430CORE.Name = "Button_INSTALL_NS430CORE"
        Me.Button_INSTALL_NS430CORE.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_NS430CORE.TabIndex = 1240
        Me.Button_INSTALL_NS430CORE.TabStop = False
        Me.Button_INSTALL_NS430CORE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_NS430CORE, "Install Module")
        Me.Button_INSTALL_NS430CORE.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_NS430CORE
        '
        Me.Button_UNINSTALL_NS430CORE.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_NS430CORE.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_NS430CORE.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_NS430CORE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_NS430CORE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_NS430CORE.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_NS430CORE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_NS430CORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_NS430CORE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_NS430CORE.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_NS430CORE.Name = "Button_UNINSTALL_NS430CORE"
        Me.Button_UNINSTALL_NS430CORE.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_NS430CORE.TabIndex = 1241
        Me.Button_UNINSTALL_NS430CORE.TabStop = False
        Me.Button_UNINSTALL_NS430CORE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_NS430CORE, "Uninstall Module")
        Me.Button_UNINSTALL_NS430CORE.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_NS430CORE
        '
        Me.Button_MANUAL_NS430CORE.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_NS430CORE.BackgroundImage = CType(resources.GetObject("Button_MANUAL_NS430CORE.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_NS430CORE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_NS430CORE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_NS430CORE.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_NS430CORE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_NS430CORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_NS430CORE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_NS430CORE.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_NS430CORE.Name = "Button_MANUAL_NS430CORE"
        Me.Button_MANUAL_NS430CORE.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_NS430CORE.TabIndex = 1242
        Me.Button_MANUAL_NS430CORE.TabStop = False
        Me.Button_MANUAL_NS430CORE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_NS430CORE, "Module Manuals")
        Me.Button_MANUAL_NS430CORE.UseVisualStyleBackColor = False
        '
        'Button_SHOP_NS430CORE
        '
        Me.Button_SHOP_NS430CORE.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_NS430CORE.BackgroundImage = CType(resources.GetObject("Button_SHOP_NS430CORE.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_NS430CORE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_NS430CORE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_NS430CORE.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_NS430CORE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_NS430CORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_NS430CORE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_NS430CORE.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_NS430CORE.Name = "Button_SHOP_NS430CORE"
        Me.Button_SHOP_NS430CORE.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_NS430CORE.TabIndex = 1243
        Me.Button_SHOP_NS430CORE.TabStop = False
        Me.Button_SHOP_NS430CORE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_NS430CORE, "Module ED E-Shop Page")
        Me.Button_SHOP_NS430CORE.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_NS430CORE
        '
        Me.MetroSetCheckBox_NS430CORE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_NS430CORE.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_NS430CORE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_NS430CORE.Checked = False
        Me.MetroSetCheckBox_NS430CORE.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_NS430CORE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_NS430CORE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_NS430CORE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_NS430CORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_NS430CORE.IsDerivedStyle = True
        Me.MetroSetCheckBox_NS430CORE.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_NS430CORE.Name = "MetroSetCheckBox_NS430CORE"
        Me.MetroSetCheckBox_NS430CORE.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_NS430CORE.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_NS430CORE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_NS430CORE.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_NS430CORE.TabIndex = 1229
        Me.MetroSetCheckBox_NS430CORE.TabStop = False
        Me.MetroSetCheckBox_NS430CORE.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_NS430CORE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_NS430CORE, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_GPSCORE
        '
        Me.Button_STEAM_GPSCORE.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_GPSCORE.BackgroundImage = CType(resources.GetObject("Button_STEAM_GPSCORE.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_GPSCORE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_GPSCORE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_GPSCORE.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_GPSCORE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_GPSCORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_GPSCORE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_GPSCORE.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_GPSCORE.Name = "Button_STEAM_GPSCORE"
        Me.Button_STEAM_GPSCORE.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_GPSCORE.TabIndex = 1322
        Me.Button_STEAM_GPSCORE.TabStop = False
        Me.Button_STEAM_GPSCORE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_GPSCORE, "Module Steam Shop Page")
        Me.Button_STEAM_GPSCORE.UseVisualStyleBackColor = False
        '
        'Button_NS430CORE
        '
        Me.Button_NS430CORE.BackgroundImage = My.Resources.Resources.MODULE_NS430_CORE
        Me.Button_NS430CORE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_NS430CORE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_NS430CORE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_NS430CORE.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_NS430CORE.ForeColor = System.Drawing.Color.Black
        Me.Button_NS430CORE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_NS430CORE.Location = New System.Drawing.Point(4, 4)
        Me.Button_NS430CORE.Name = "Button_NS430CORE"
        Me.Button_NS430CORE.Size = New System.Drawing.Size(190, 282)
        Me.Button_NS430CORE.TabIndex = 1481
        Me.Button_NS430CORE.TabStop = False
        Me.Button_NS430CORE.Tag = "MODULE"
        Me.Button_NS430CORE.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_NS430CORE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_NS430CORE, "DCS: NS-430 GPS Core Module")
        Me.Button_NS430CORE.UseVisualStyleBackColor = True
        '
        'Panel_GPS_L39C
        '
        Me.Panel_GPS_L39C.Controls.Add(Me.MetroSetCheckBox_NS430_L39)
        Me.Panel_GPS_L39C.Controls.Add(Me.Button_INSTALL_NS430_L39)
        Me.Panel_GPS_L39C.Controls.Add(Me.Button_UNINSTALL_NS430_L39)
        Me.Panel_GPS_L39C.Controls.Add(Me.Button_MANUAL_NS430_L39)
        Me.Panel_GPS_L39C.Controls.Add(Me.Button_SHOP_NS430_L39)
        Me.Panel_GPS_L39C.Controls.Add(Me.Button_STEAM_GPS_L39C)
        Me.Panel_GPS_L39C.Controls.Add(Me.Button_NS430_L39)
        Me.Panel_GPS_L39C.Location = New System.Drawing.Point(204, 3)
        Me.Panel_GPS_L39C.Name = "Panel_GPS_L39C"
        Me.Panel_GPS_L39C.Size = New System.Drawing.Size(195, 286)
        Me.Panel_GPS_L39C.TabIndex = 1488
        Me.Panel_GPS_L39C.Tag = "DCS, Belsimtek"
        '
        'MetroSetCheckBox_NS430_L39
        '
        Me.MetroSetCheckBox_NS430_L39.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_NS430_L39.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_NS430_L39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_NS430_L39.Checked = False
        Me.MetroSetCheckBox_NS430_L39.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_NS430_L39.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_NS430_L39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_NS430_L39.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_NS430_L39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_NS430_L39.IsDerivedStyle = True
        Me.MetroSetCheckBox_NS430_L39.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_NS430_L39.Name = "MetroSetCheckBox_NS430_L39"
        Me.MetroSetCheckBox_NS430_L39.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_NS430_L39.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_NS430_L39.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_NS430_L39.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_NS430_L39.TabIndex = 1235
        Me.MetroSetCheckBox_NS430_L39.TabStop = False
        Me.MetroSetCheckBox_NS430_L39.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_NS430_L39.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_NS430_L39, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_NS430_L39
        '
        Me.Button_INSTALL_NS430_L39.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_NS430_L39.BackgroundImage = CType(resources.GetObject("Button_INSTALL_NS430_L39.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_NS430_L39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_NS430_L39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_NS430_L39.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_NS430_L39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_NS430_L39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_NS430_L39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_NS430_L39.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_NS430_L39.Name = "Button_INSTALL_NS430_L39"
        Me.Button_INSTALL_NS430_L39.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_NS430_L39.TabIndex = 1244
        Me.Button_INSTALL_NS430_L39.TabStop = False
        Me.Button_INSTALL_NS430_L39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_NS430_L39, "Install Module")
        Me.Button_INSTALL_NS430_L39.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_NS430_L39
        '
        Me.Button_UNINSTALL_NS430_L39.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_NS430_L39.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_NS430_L39.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_NS430_L39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_NS430_L39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_NS430_L39.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_NS430_L39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_NS430_L39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_NS430_L39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_NS430_L39.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_NS430_L39.Name = "Button_UNINSTALL_NS430_L39"
        Me.Button_UNINSTALL_NS430_L39.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_NS430_L39.TabIndex = 1245
        Me.Button_UNINSTALL_NS430_L39.TabStop = False
        Me.Button_UNINSTALL_NS430_L39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_NS430_L39, "Uninstall Module")
        Me.Button_UNINSTALL_NS430_L39.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_NS430_L39
        '
        Me.Button_MANUAL_NS430_L39.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_NS430_L39.BackgroundImage = CType(resources.GetObject("Button_MANUAL_NS430_L39.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_NS430_L39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_NS430_L39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_NS430_L39.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_NS430_L39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_NS430_L39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_NS430_L39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_NS430_L39.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_NS430_L39.Name = "Button_MANUAL_NS430_L39"
        Me.Button_MANUAL_NS430_L39.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_NS430_L39.TabIndex = 1246
        Me.Button_MANUAL_NS430_L39.TabStop = False
        Me.Button_MANUAL_NS430_L39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_NS430_L39, "Module Manuals")
        Me.Button_MANUAL_NS430_L39.UseVisualStyleBackColor = False
        '
        'Button_SHOP_NS430_L39
        '
        Me.Button_SHOP_NS430_L39.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_NS430_L39.BackgroundImage = CType(resources.GetObject("Button_SHOP_NS430_L39.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_NS430_L39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_NS430_L39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_NS430_L39.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_NS430_L39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_NS430_L39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_NS430_L39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_NS430_L39.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_NS430_L39.Name = "Button_SHOP_NS430_L39"
        Me.Button_SHOP_NS430_L39.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_NS430_L39.TabIndex = 1247
        Me.Button_SHOP_NS430_L39.TabStop = False
        Me.Button_SHOP_NS430_L39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_NS430_L39, "Module ED E-Shop Page")
        Me.Button_SHOP_NS430_L39.UseVisualStyleBackColor = False
        '
        'Button_STEAM_GPS_L39C
        '
        Me.Button_STEAM_GPS_L39C.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_GPS_L39C.BackgroundImage = CType(resources.GetObject("Button_STEAM_GPS_L39C.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_GPS_L39C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_GPS_L39C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_GPS_L39C.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_GPS_L39C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_GPS_L39C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_GPS_L39C.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_GPS_L39C.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_GPS_L39C.Name = "Button_STEAM_GPS_L39C"
        Me.Button_STEAM_GPS_L39C.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_GPS_L39C.TabIndex = 1323
        Me.Button_STEAM_GPS_L39C.TabStop = False
        Me.Button_STEAM_GPS_L39C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_GPS_L39C, "Module Steam Shop Page")
        Me.Button_STEAM_GPS_L39C.UseVisualStyleBackColor = False
        '
        'Button_NS430_L39
        '
        Me.Button_NS430_L39.BackgroundImage = My.Resources.Resources.MODULE_NS430_L39
        Me.Button_NS430_L39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_NS430_L39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_NS430_L39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_NS430_L39.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_NS430_L39.ForeColor = System.Drawing.Color.Black
        Me.Button_NS430_L39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_NS430_L39.Location = New System.Drawing.Point(4, 4)
        Me.Button_NS430_L39.Name = "Button_NS430_L39"
        Me.Button_NS430_L39.Size = New System.Drawing.Size(190, 282)
        Me.Button_NS430_L39.TabIndex = 1482
        Me.Button_NS430_L39.TabStop = False
        Me.Button_NS430_L39.Tag = "MODULE"
        Me.Button_NS430_L39.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_NS430_L39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_NS430_L39, "DCS: NS-430 GPS Module For DCS: L-39C")
        Me.Button_NS430_L39.UseVisualStyleBackColor = True
        '
        'Panel_GPS_C101CC
        '
        Me.Panel_GPS_C101CC.Controls.Add(Me.MetroSetCheckBox_NS430_C101CC)
        Me.Panel_GPS_C101CC.Controls.Add(Me.Button_INSTALL_NS430_C101CC)
        Me.Panel_GPS_C101CC.Controls.Add(Me.Button_UNINSTALL_NS430_C101CC)
        Me.Panel_GPS_C101CC.Controls.Add(Me.Button_MANUAL_NS430_C101CC)
        Me.Panel_GPS_C101CC.Controls.Add(Me.Button_SHOP_NS430_C101CC)
        Me.Panel_GPS_C101CC.Controls.Add(Me.Button_STEAM_GPS_C101CC)
        Me.Panel_GPS_C101CC.Controls.Add(Me.Button_NS430_C101CC)
        Me.Panel_GPS_C101CC.Location = New System.Drawing.Point(405, 3)
        Me.Panel_GPS_C101CC.Name = "Panel_GPS_C101CC"
        Me.Panel_GPS_C101CC.Size = New System.Drawing.Size(195, 286)
        Me.Panel_GPS_C101CC.TabIndex = 1489
        Me.Panel_GPS_C101CC.Tag = "DCS, Aerges"
        '
        'MetroSetCheckBox_NS430_C101CC
        '
        Me.MetroSetCheckBox_NS430_C101CC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_NS430_C101CC.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_NS430_C101CC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_NS430_C101CC.Checked = False
        Me.MetroSetCheckBox_NS430_C101CC.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_NS430_C101CC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_NS430_C101CC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_NS430_C101CC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_NS430_C101CC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_NS430_C101CC.IsDerivedStyle = True
        Me.MetroSetCheckBox_NS430_C101CC.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_NS430_C101CC.Name = "MetroSetCheckBox_NS430_C101CC"
        Me.MetroSetCheckBox_NS430_C101CC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_NS430_C101CC.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_NS430_C101CC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_NS430_C101CC.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_NS430_C101CC.TabIndex = 1236
        Me.MetroSetCheckBox_NS430_C101CC.TabStop = False
        Me.MetroSetCheckBox_NS430_C101CC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_NS430_C101CC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_NS430_C101CC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_NS430_C101CC
        '
        Me.Button_INSTALL_NS430_C101CC.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_NS430_C101CC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_NS430_C101CC.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_NS430_C101CC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_NS430_C101CC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_NS430_C101CC.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_NS430_C101CC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_NS430_C101CC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_NS430_C101CC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_NS430_C101CC.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_NS430_C101CC.Name = "Button_INSTALL_NS430_C101CC"
        Me.Button_INSTALL_NS430_C101CC.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_NS430_C101CC.TabIndex = 1248
        Me.Button_INSTALL_NS430_C101CC.TabStop = False
        Me.Button_INSTALL_NS430_C101CC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_NS430_C101CC, "Install Module")
        Me.Button_INSTALL_NS430_C101CC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_NS430_C101CC
        '
        Me.Button_UNINSTALL_NS430_C101CC.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_NS430_C101CC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_NS430_C101CC.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_NS430_C101CC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_NS430_C101CC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_NS430_C101CC.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_NS430_C101CC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_NS430_C101CC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_NS430_C101CC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_NS430_C101CC.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_NS430_C101CC.Name = "Button_UNINSTALL_NS430_C101CC"
        Me.Button_UNINSTALL_NS430_C101CC.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_NS430_C101CC.TabIndex = 1249
        Me.Button_UNINSTALL_NS430_C101CC.TabStop = False
        Me.Button_UNINSTALL_NS430_C101CC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_NS430_C101CC, "Uninstall Module")
        Me.Button_UNINSTALL_NS430_C101CC.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_NS430_C101CC
        '
        Me.Button_MANUAL_NS430_C101CC.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_NS430_C101CC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_NS430_C101CC.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_NS430_C101CC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_NS430_C101CC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_NS430_C101CC.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_NS430_C101CC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_NS430_C101CC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_NS430_C101CC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_NS430_C101CC.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_NS430_C101CC.Name = "Button_MANUAL_NS430_C101CC"
        Me.Button_MANUAL_NS430_C101CC.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_NS430_C101CC.TabIndex = 1250
        Me.Button_MANUAL_NS430_C101CC.TabStop = False
        Me.Button_MANUAL_NS430_C101CC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_NS430_C101CC, "Module Manuals")
        Me.Button_MANUAL_NS430_C101CC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_NS430_C101CC
        '
        Me.Button_SHOP_NS430_C101CC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_NS430_C101CC.BackgroundImage = CType(resources.GetObject("Button_SHOP_NS430_C101CC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_NS430_C101CC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_NS430_C101CC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_NS430_C101CC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_NS430_C101CC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_NS430_C101CC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_NS430_C101CC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_NS430_C101CC.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_NS430_C101CC.Name = "Button_SHOP_NS430_C101CC"
        Me.Button_SHOP_NS430_C101CC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_NS430_C101CC.TabIndex = 1251
        Me.Button_SHOP_NS430_C101CC.TabStop = False
        Me.Button_SHOP_NS430_C101CC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_NS430_C101CC, "Module ED E-Shop Page")
        Me.Button_SHOP_NS430_C101CC.UseVisualStyleBackColor = False
        '
        'Button_STEAM_GPS_C101CC
        '
        Me.Button_STEAM_GPS_C101CC.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_GPS_C101CC.BackgroundImage = CType(resources.GetObject("Button_STEAM_GPS_C101CC.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_GPS_C101CC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_GPS_C101CC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_GPS_C101CC.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_GPS_C101CC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_GPS_C101CC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_GPS_C101CC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_GPS_C101CC.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_GPS_C101CC.Name = "Button_STEAM_GPS_C101CC"
        Me.Button_STEAM_GPS_C101CC.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_GPS_C101CC.TabIndex = 1324
        Me.Button_STEAM_GPS_C101CC.TabStop = False
        Me.Button_STEAM_GPS_C101CC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_GPS_C101CC, "Module Steam Shop Page")
        Me.Button_STEAM_GPS_C101CC.UseVisualStyleBackColor = False
        '
        'Button_NS430_C101CC
        '
        Me.Button_NS430_C101CC.BackgroundImage = My.Resources.Resources.MODULE_NS430_C101CC
        Me.Button_NS430_C101CC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_NS430_C101CC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_NS430_C101CC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_NS430_C101CC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_NS430_C101CC.ForeColor = System.Drawing.Color.Black
        Me.Button_NS430_C101CC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_NS430_C101CC.Location = New System.Drawing.Point(4, 4)
        Me.Button_NS430_C101CC.Name = "Button_NS430_C101CC"
        Me.Button_NS430_C101CC.Size = New System.Drawing.Size(190, 282)
        Me.Button_NS430_C101CC.TabIndex = 1483
        Me.Button_NS430_C101CC.TabStop = False
        Me.Button_NS430_C101CC.Tag = "MODULE"
        Me.Button_NS430_C101CC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_NS430_C101CC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_NS430_C101CC, "DCS: NS-430 GPS Module For DCS: C-101CC")
        Me.Button_NS430_C101CC.UseVisualStyleBackColor = True
        '
        'Panel_GPS_C101EB
        '
        Me.Panel_GPS_C101EB.Controls.Add(Me.MetroSetCheckBox_NS430_C101EB)
        Me.Panel_GPS_C101EB.Controls.Add(Me.Button_INSTALL_NS430_C101EB)
        Me.Panel_GPS_C101EB.Controls.Add(Me.Button_UNINSTALL_NS430_C101EB)
        Me.Panel_GPS_C101EB.Controls.Add(Me.Button_MANUAL_NS430_C101EB)
        Me.Panel_GPS_C101EB.Controls.Add(Me.Button_SHOP_NS430_C101EB)
        Me.Panel_GPS_C101EB.Controls.Add(Me.Button_STEAM_GPS_C101EB)
        Me.Panel_GPS_C101EB.Controls.Add(Me.Button_NS430_C101EB)
        Me.Panel_GPS_C101EB.Location = New System.Drawing.Point(606, 3)
        Me.Panel_GPS_C101EB.Name = "Panel_GPS_C101EB"
        Me.Panel_GPS_C101EB.Size = New System.Drawing.Size(195, 286)
        Me.Panel_GPS_C101EB.TabIndex = 1490
        Me.Panel_GPS_C101EB.Tag = "DCS, Aerges"
        '
        'MetroSetCheckBox_NS430_C101EB
        '
        Me.MetroSetCheckBox_NS430_C101EB.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_NS430_C101EB.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_NS430_C101EB.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_NS430_C101EB.Checked = False
        Me.MetroSetCheckBox_NS430_C101EB.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_NS430_C101EB.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_NS430_C101EB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_NS430_C101EB.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_NS430_C101EB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_NS430_C101EB.IsDerivedStyle = True
        Me.MetroSetCheckBox_NS430_C101EB.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_NS430_C101EB.Name = "MetroSetCheckBox_NS430_C101EB"
        Me.MetroSetCheckBox_NS430_C101EB.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_NS430_C101EB.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_NS430_C101EB.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_NS430_C101EB.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_NS430_C101EB.TabIndex = 1237
        Me.MetroSetCheckBox_NS430_C101EB.TabStop = False
        Me.MetroSetCheckBox_NS430_C101EB.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_NS430_C101EB.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_NS430_C101EB, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_NS430_C101EB
        '
        Me.Button_INSTALL_NS430_C101EB.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_NS430_C101EB.BackgroundImage = CType(resources.GetObject("Button_INSTALL_NS430_C101EB.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_NS430_C101EB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_NS430_C101EB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_NS430_C101EB.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_NS430_C101EB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_NS430_C101EB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_NS430_C101EB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_NS430_C101EB.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_NS430_C101EB.Name = "Button_INSTALL_NS430_C101EB"
        Me.Button_INSTALL_NS430_C101EB.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_NS430_C101EB.TabIndex = 1252
        Me.Button_INSTALL_NS430_C101EB.TabStop = False
        Me.Button_INSTALL_NS430_C101EB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_NS430_C101EB, "Install Module")
        Me.Button_INSTALL_NS430_C101EB.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_NS430_C101EB
        '
        Me.Button_UNINSTALL_NS430_C101EB.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_NS430_C101EB.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_NS430_C101EB.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_NS430_C101EB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_NS430_C101EB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_NS430_C101EB.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_NS430_C101EB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_NS430_C101EB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_NS430_C101EB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_NS430_C101EB.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_NS430_C101EB.Name = "Button_UNINSTALL_NS430_C101EB"
        Me.Button_UNINSTALL_NS430_C101EB.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_NS430_C101EB.TabIndex = 1253
        Me.Button_UNINSTALL_NS430_C101EB.TabStop = False
        Me.Button_UNINSTALL_NS430_C101EB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_NS430_C101EB, "Uninstall Module")
        Me.Button_UNINSTALL_NS430_C101EB.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_NS430_C101EB
        '
        Me.Button_MANUAL_NS430_C101EB.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_NS430_C101EB.BackgroundImage = CType(resources.GetObject("Button_MANUAL_NS430_C101EB.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_NS430_C101EB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_NS430_C101EB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_NS430_C101EB.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_NS430_C101EB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_NS430_C101EB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_NS430_C101EB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_NS430_C101EB.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_NS430_C101EB.Name = "Button_MANUAL_NS430_C101EB"
        Me.Button_MANUAL_NS430_C101EB.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_NS430_C101EB.TabIndex = 1254
        Me.Button_MANUAL_NS430_C101EB.TabStop = False
        Me.Button_MANUAL_NS430_C101EB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_NS430_C101EB, "Module Manuals")
        Me.Button_MANUAL_NS430_C101EB.UseVisualStyleBackColor = False
        '
        'Button_SHOP_NS430_C101EB
        '
        Me.Button_SHOP_NS430_C101EB.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_NS430_C101EB.BackgroundImage = CType(resources.GetObject("Button_SHOP_NS430_C101EB.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_NS430_C101EB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_NS430_C101EB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_NS430_C101EB.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_NS430_C101EB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_NS430_C101EB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_NS430_C101EB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_NS430_C101EB.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_NS430_C101EB.Name = "Button_SHOP_NS430_C101EB"
        Me.Button_SHOP_NS430_C101EB.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_NS430_C101EB.TabIndex = 1255
        Me.Button_SHOP_NS430_C101EB.TabStop = False
        Me.Button_SHOP_NS430_C101EB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_NS430_C101EB, "Module ED E-Shop Page")
        Me.Button_SHOP_NS430_C101EB.UseVisualStyleBackColor = False
        '
        'Button_STEAM_GPS_C101EB
        '
        Me.Button_STEAM_GPS_C101EB.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_GPS_C101EB.BackgroundImage = CType(resources.GetObject("Button_STEAM_GPS_C101EB.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_GPS_C101EB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_GPS_C101EB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_GPS_C101EB.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_GPS_C101EB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_GPS_C101EB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_GPS_C101EB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_GPS_C101EB.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_GPS_C101EB.Name = "Button_STEAM_GPS_C101EB"
        Me.Button_STEAM_GPS_C101EB.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_GPS_C101EB.TabIndex = 1325
        Me.Button_STEAM_GPS_C101EB.TabStop = False
        Me.Button_STEAM_GPS_C101EB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_GPS_C101EB, "Module Steam Shop Page")
        Me.Button_STEAM_GPS_C101EB.UseVisualStyleBackColor = False
        '
        'Button_NS430_C101EB
        '
        Me.Button_NS430_C101EB.BackgroundImage = My.Resources.Resources.MODULE_NS430_C101EB
        Me.Button_NS430_C101EB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_NS430_C101EB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_NS430_C101EB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_NS430_C101EB.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_NS430_C101EB.ForeColor = System.Drawing.Color.Black
        Me.Button_NS430_C101EB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_NS430_C101EB.Location = New System.Drawing.Point(4, 4)
        Me.Button_NS430_C101EB.Name = "Button_NS430_C101EB"
        Me.Button_NS430_C101EB.Size = New System.Drawing.Size(190, 282)
        Me.Button_NS430_C101EB.TabIndex = 1484
        Me.Button_NS430_C101EB.TabStop = False
        Me.Button_NS430_C101EB.Tag = "MODULE"
        Me.Button_NS430_C101EB.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_NS430_C101EB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_NS430_C101EB, "DCS: NS-430 GPS Module For DCS: C-101EB")
        Me.Button_NS430_C101EB.UseVisualStyleBackColor = True
        '
        'Panel_GPS_MI8MTV2
        '
        Me.Panel_GPS_MI8MTV2.Controls.Add(Me.MetroSetCheckBox_NS430_MI8MTV2)
        Me.Panel_GPS_MI8MTV2.Controls.Add(Me.Button_INSTALL_NS430_MI8MTV2)
        Me.Panel_GPS_MI8MTV2.Controls.Add(Me.Button_UNINSTALL_NS430_MI8MTV2)
        Me.Panel_GPS_MI8MTV2.Controls.Add(Me.Button_MANUAL_NS430_MI8MTV2)
        Me.Panel_GPS_MI8MTV2.Controls.Add(Me.Button_SHOP_NS430_MI8MTV2)
        Me.Panel_GPS_MI8MTV2.Controls.Add(Me.Button_STEAM_GPS_MI8)
        Me.Panel_GPS_MI8MTV2.Controls.Add(Me.Button_NS430_MI8MTV2)
        Me.Panel_GPS_MI8MTV2.Location = New System.Drawing.Point(807, 3)
        Me.Panel_GPS_MI8MTV2.Name = "Panel_GPS_MI8MTV2"
        Me.Panel_GPS_MI8MTV2.Size = New System.Drawing.Size(195, 286)
        Me.Panel_GPS_MI8MTV2.TabIndex = 1491
        Me.Panel_GPS_MI8MTV2.Tag = "DCS, Belsimtek"
        '
        'MetroSetCheckBox_NS430_MI8MTV2
        '
        Me.MetroSetCheckBox_NS430_MI8MTV2.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_NS430_MI8MTV2.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_NS430_MI8MTV2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_NS430_MI8MTV2.Checked = False
        Me.MetroSetCheckBox_NS430_MI8MTV2.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_NS430_MI8MTV2.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_NS430_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_NS430_MI8MTV2.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_NS430_MI8MTV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_NS430_MI8MTV2.IsDerivedStyle = True
        Me.MetroSetCheckBox_NS430_MI8MTV2.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_NS430_MI8MTV2.Name = "MetroSetCheckBox_NS430_MI8MTV2"
        Me.MetroSetCheckBox_NS430_MI8MTV2.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_NS430_MI8MTV2.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_NS430_MI8MTV2.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_NS430_MI8MTV2.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_NS430_MI8MTV2.TabIndex = 1238
        Me.MetroSetCheckBox_NS430_MI8MTV2.TabStop = False
        Me.MetroSetCheckBox_NS430_MI8MTV2.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_NS430_MI8MTV2.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_NS430_MI8MTV2, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_NS430_MI8MTV2
        '
        Me.Button_INSTALL_NS430_MI8MTV2.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_NS430_MI8MTV2.BackgroundImage = CType(resources.GetObject("Button_INSTALL_NS430_MI8MTV2.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_NS430_MI8MTV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_NS430_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_NS430_MI8MTV2.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_NS430_MI8MTV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_NS430_MI8MTV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_NS430_MI8MTV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_NS430_MI8MTV2.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_NS430_MI8MTV2.Name = "Button_INSTALL_NS430_MI8MTV2"
        Me.Button_INSTALL_NS430_MI8MTV2.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_NS430_MI8MTV2.TabIndex = 1256
        Me.Button_INSTALL_NS430_MI8MTV2.TabStop = False
        Me.Button_INSTALL_NS430_MI8MTV2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_NS430_MI8MTV2, "Install Module")
        Me.Button_INSTALL_NS430_MI8MTV2.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_NS430_MI8MTV2
        '
        Me.Button_UNINSTALL_NS430_MI8MTV2.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_NS430_MI8MTV2.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_NS430_MI8MTV2.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_NS430_MI8MTV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_NS430_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_NS430_MI8MTV2.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_NS430_MI8MTV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
