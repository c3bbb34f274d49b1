Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart40()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Button_UNINSTALL_NS430_MI8MTV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_NS430_MI8MTV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_NS430_MI8MTV2.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_NS430_MI8MTV2.Name = "Button_UNINSTALL_NS430_MI8MTV2"
        Me.Button_UNINSTALL_NS430_MI8MTV2.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_NS430_MI8MTV2.TabIndex = 1257
        Me.Button_UNINSTALL_NS430_MI8MTV2.TabStop = False
        Me.Button_UNINSTALL_NS430_MI8MTV2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_NS430_MI8MTV2, "Uninstall Module")
        Me.Button_UNINSTALL_NS430_MI8MTV2.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_NS430_MI8MTV2
        '
        Me.Button_MANUAL_NS430_MI8MTV2.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_NS430_MI8MTV2.BackgroundImage = CType(resources.GetObject("Button_MANUAL_NS430_MI8MTV2.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_NS430_MI8MTV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_NS430_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_NS430_MI8MTV2.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_NS430_MI8MTV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_NS430_MI8MTV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_NS430_MI8MTV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_NS430_MI8MTV2.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_NS430_MI8MTV2.Name = "Button_MANUAL_NS430_MI8MTV2"
        Me.Button_MANUAL_NS430_MI8MTV2.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_NS430_MI8MTV2.TabIndex = 1258
        Me.Button_MANUAL_NS430_MI8MTV2.TabStop = False
        Me.Button_MANUAL_NS430_MI8MTV2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_NS430_MI8MTV2, "Module Manuals")
        Me.Button_MANUAL_NS430_MI8MTV2.UseVisualStyleBackColor = False
        '
        'Button_SHOP_NS430_MI8MTV2
        '
        Me.Button_SHOP_NS430_MI8MTV2.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_NS430_MI8MTV2.BackgroundImage = CType(resources.GetObject("Button_SHOP_NS430_MI8MTV2.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_NS430_MI8MTV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_NS430_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_NS430_MI8MTV2.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_NS430_MI8MTV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_NS430_MI8MTV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_NS430_MI8MTV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_NS430_MI8MTV2.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_NS430_MI8MTV2.Name = "Button_SHOP_NS430_MI8MTV2"
        Me.Button_SHOP_NS430_MI8MTV2.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_NS430_MI8MTV2.TabIndex = 1259
        Me.Button_SHOP_NS430_MI8MTV2.TabStop = False
        Me.Button_SHOP_NS430_MI8MTV2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_NS430_MI8MTV2, "Module ED E-Shop Page")
        Me.Button_SHOP_NS430_MI8MTV2.UseVisualStyleBackColor = False
        '
        'Button_STEAM_GPS_MI8
        '
        Me.Button_STEAM_GPS_MI8.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_GPS_MI8.BackgroundImage = CType(resources.GetObject("Button_STEAM_GPS_MI8.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_GPS_MI8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_GPS_MI8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_GPS_MI8.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_GPS_MI8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_GPS_MI8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_GPS_MI8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_GPS_MI8.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_GPS_MI8.Name = "Button_STEAM_GPS_MI8"
        Me.Button_STEAM_GPS_MI8.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_GPS_MI8.TabIndex = 1326
        Me.Button_STEAM_GPS_MI8.TabStop = False
        Me.Button_STEAM_GPS_MI8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_GPS_MI8, "Module Steam Shop Page")
        Me.Button_STEAM_GPS_MI8.UseVisualStyleBackColor = False
        '
        'Button_NS430_MI8MTV2
        '
        Me.Button_NS430_MI8MTV2.BackgroundImage = My.Resources.Resources.MODULE_NS430_MI8MTV2
        Me.Button_NS430_MI8MTV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_NS430_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_NS430_MI8MTV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_NS430_MI8MTV2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_NS430_MI8MTV2.ForeColor = System.Drawing.Color.Black
        Me.Button_NS430_MI8MTV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_NS430_MI8MTV2.Location = New System.Drawing.Point(4, 4)
        Me.Button_NS430_MI8MTV2.Name = "Button_NS430_MI8MTV2"
        Me.Button_NS430_MI8MTV2.Size = New System.Drawing.Size(190, 282)
        Me.Button_NS430_MI8MTV2.TabIndex = 1485
        Me.Button_NS430_MI8MTV2.TabStop = False
        Me.Button_NS430_MI8MTV2.Tag = "MODULE"
        Me.Button_NS430_MI8MTV2.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_NS430_MI8MTV2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_NS430_MI8MTV2, "DCS: NS-430 GPS Module For DCS: Mi-8MTV2")
        Me.Button_NS430_MI8MTV2.UseVisualStyleBackColor = True
        '
        'Panel_GPS_SA342
        '
        Me.Panel_GPS_SA342.Controls.Add(Me.MetroSetCheckBox_NS430_SA342)
        Me.Panel_GPS_SA342.Controls.Add(Me.Button_INSTALL_NS430_SA342)
        Me.Panel_GPS_SA342.Controls.Add(Me.Button_UNINSTALL_NS430_SA342)
        Me.Panel_GPS_SA342.Controls.Add(Me.Button_MANUAL_NS430_SA342)
        Me.Panel_GPS_SA342.Controls.Add(Me.Button_SHOP_NS430_SA342)
        Me.Panel_GPS_SA342.Controls.Add(Me.Button_STEAM_GPS_SA342)
        Me.Panel_GPS_SA342.Controls.Add(Me.Button_NS430_SA342)
        Me.Panel_GPS_SA342.Location = New System.Drawing.Point(1008, 3)
        Me.Panel_GPS_SA342.Name = "Panel_GPS_SA342"
        Me.Panel_GPS_SA342.Size = New System.Drawing.Size(195, 286)
        Me.Panel_GPS_SA342.TabIndex = 1492
        Me.Panel_GPS_SA342.Tag = "DCS, Polychop"
        '
        'MetroSetCheckBox_NS430_SA342
        '
        Me.MetroSetCheckBox_NS430_SA342.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_NS430_SA342.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_NS430_SA342.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_NS430_SA342.Checked = False
        Me.MetroSetCheckBox_NS430_SA342.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_NS430_SA342.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_NS430_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_NS430_SA342.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_NS430_SA342.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_NS430_SA342.IsDerivedStyle = True
        Me.MetroSetCheckBox_NS430_SA342.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_NS430_SA342.Name = "MetroSetCheckBox_NS430_SA342"
        Me.MetroSetCheckBox_NS430_SA342.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_NS430_SA342.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_NS430_SA342.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_NS430_SA342.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_NS430_SA342.TabIndex = 1239
        Me.MetroSetCheckBox_NS430_SA342.TabStop = False
        Me.MetroSetCheckBox_NS430_SA342.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_NS430_SA342.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_NS430_SA342, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_NS430_SA342
        '
        Me.Button_INSTALL_NS430_SA342.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_NS430_SA342.BackgroundImage = CType(resources.GetObject("Button_INSTALL_NS430_SA342.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_NS430_SA342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_NS430_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_NS430_SA342.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_NS430_SA342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_NS430_SA342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_NS430_SA342.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_NS430_SA342.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_NS430_SA342.Name = "Button_INSTALL_NS430_SA342"
        Me.Button_INSTALL_NS430_SA342.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_NS430_SA342.TabIndex = 1260
        Me.Button_INSTALL_NS430_SA342.TabStop = False
        Me.Button_INSTALL_NS430_SA342.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_NS430_SA342, "Install Module")
        Me.Button_INSTALL_NS430_SA342.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_NS430_SA342
        '
        Me.Button_UNINSTALL_NS430_SA342.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_NS430_SA342.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_NS430_SA342.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_NS430_SA342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_NS430_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_NS430_SA342.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_NS430_SA342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_NS430_SA342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_NS430_SA342.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_NS430_SA342.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_NS430_SA342.Name = "Button_UNINSTALL_NS430_SA342"
        Me.Button_UNINSTALL_NS430_SA342.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_NS430_SA342.TabIndex = 1261
        Me.Button_UNINSTALL_NS430_SA342.TabStop = False
        Me.Button_UNINSTALL_NS430_SA342.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_NS430_SA342, "Uninstall Module")
        Me.Button_UNINSTALL_NS430_SA342.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_NS430_SA342
        '
        Me.Button_MANUAL_NS430_SA342.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_NS430_SA342.BackgroundImage = CType(resources.GetObject("Button_MANUAL_NS430_SA342.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_NS430_SA342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_NS430_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_NS430_SA342.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_NS430_SA342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_NS430_SA342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_NS430_SA342.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_NS430_SA342.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_NS430_SA342.Name = "Button_MANUAL_NS430_SA342"
        Me.Button_MANUAL_NS430_SA342.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_NS430_SA342.TabIndex = 1262
        Me.Button_MANUAL_NS430_SA342.TabStop = False
        Me.Button_MANUAL_NS430_SA342.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_NS430_SA342, "Module Manuals")
        Me.Button_MANUAL_NS430_SA342.UseVisualStyleBackColor = False
        '
        'Button_SHOP_NS430_SA342
        '
        Me.Button_SHOP_NS430_SA342.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_NS430_SA342.BackgroundImage = CType(resources.GetObject("Button_SHOP_NS430_SA342.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_NS430_SA342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_NS430_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_NS430_SA342.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_NS430_SA342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_NS430_SA342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_NS430_SA342.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_NS430_SA342.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_NS430_SA342.Name = "Button_SHOP_NS430_SA342"
        Me.Button_SHOP_NS430_SA342.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_NS430_SA342.TabIndex = 1263
        Me.Button_SHOP_NS430_SA342.TabStop = False
        Me.Button_SHOP_NS430_SA342.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_NS430_SA342, "Module ED E-Shop Page")
        Me.Button_SHOP_NS430_SA342.UseVisualStyleBackColor = False
        '
        'Button_STEAM_GPS_SA342
        '
        Me.Button_STEAM_GPS_SA342.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_GPS_SA342.BackgroundImage = CType(resources.GetObject("Button_STEAM_GPS_SA342.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_GPS_SA342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_GPS_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_GPS_SA342.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_GPS_SA342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_GPS_SA342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_GPS_SA342.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_GPS_SA342.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_GPS_SA342.Name = "Button_STEAM_GPS_SA342"
        Me.Button_STEAM_GPS_SA342.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_GPS_SA342.TabIndex = 1327
        Me.Button_STEAM_GPS_SA342.TabStop = False
        Me.Button_STEAM_GPS_SA342.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_GPS_SA342, "Module Steam Shop Page")
        Me.Button_STEAM_GPS_SA342.UseVisualStyleBackColor = False
        '
        'Button_NS430_SA342
        '
        Me.Button_NS430_SA342.BackgroundImage = My.Resources.Resources.MODULE_NS430_SA342
        Me.Button_NS430_SA342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_NS430_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_NS430_SA342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_NS430_SA342.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_NS430_SA342.ForeColor = System.Drawing.Color.Black
        Me.Button_NS430_SA342.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_NS430_SA342.Location = New System.Drawing.Point(4, 4)
        Me.Button_NS430_SA342.Name = "Button_NS430_SA342"
        Me.Button_NS430_SA342.Size = New System.Drawing.Size(190, 282)
        Me.Button_NS430_SA342.TabIndex = 1486
        Me.Button_NS430_SA342.TabStop = False
        Me.Button_NS430_SA342.Tag = "MODULE"
        Me.Button_NS430_SA342.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_NS430_SA342.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_NS430_SA342, "DCS: NS-430 GPS Module For DCS: SA-342")
        Me.Button_NS430_SA342.UseVisualStyleBackColor = True
        '
        'TAB_CONTROL_MODULE_UTILITES
        '
        Me.TAB_CONTROL_MODULE_UTILITES.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_UTILITES.Controls.Add(Me.FLOW_PANEL_UTILITIES)
        Me.TAB_CONTROL_MODULE_UTILITES.Font = Nothing
        Me.TAB_CONTROL_MODULE_UTILITES.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_UTILITES.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_UTILITES.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_UTILITES.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_UTILITES.Name = "TAB_CONTROL_MODULE_UTILITES"
        Me.TAB_CONTROL_MODULE_UTILITES.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_UTILITES.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_UTILITES.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MODULE_UTILITES.TabIndex = 9
        Me.TAB_CONTROL_MODULE_UTILITES.Text = "Utilities"
        Me.TAB_CONTROL_MODULE_UTILITES.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_UTILITES.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_UTILITES.ToolTipText = Nothing
        '
        'FLOW_PANEL_UTILITIES
        '
        Me.FLOW_PANEL_UTILITIES.Controls.Add(Me.Panel_TACVIEW)
        Me.FLOW_PANEL_UTILITIES.Controls.Add(Me.Panel_SRS)
        Me.FLOW_PANEL_UTILITIES.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_UTILITIES.Name = "FLOW_PANEL_UTILITIES"
        Me.FLOW_PANEL_UTILITIES.Size = New System.Drawing.Size(1174, 559)
        Me.FLOW_PANEL_UTILITIES.TabIndex = 1484
        '
        'Panel_TACVIEW
        '
        Me.Panel_TACVIEW.Controls.Add(Me.Button_SHOP_TACVIEW)
        Me.Panel_TACVIEW.Controls.Add(Me.Button_TACVIEW)
        Me.Panel_TACVIEW.Location = New System.Drawing.Point(3, 3)
        Me.Panel_TACVIEW.Name = "Panel_TACVIEW"
        Me.Panel_TACVIEW.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TACVIEW.TabIndex = 1483
        Me.Panel_TACVIEW.Tag = "Raia"
        '
        'Button_SHOP_TACVIEW
        '
        Me.Button_SHOP_TACVIEW.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_TACVIEW.BackgroundImage = CType(resources.GetObject("Button_SHOP_TACVIEW.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_TACVIEW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_TACVIEW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_TACVIEW.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_TACVIEW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_TACVIEW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_TACVIEW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_TACVIEW.Location = New System.Drawing.Point(11, 266)
        Me.Button_SHOP_TACVIEW.Name = "Button_SHOP_TACVIEW"
        Me.Button_SHOP_TACVIEW.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_TACVIEW.TabIndex = 1229
        Me.Button_SHOP_TACVIEW.TabStop = False
        Me.Button_SHOP_TACVIEW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_SHOP_TACVIEW.UseVisualStyleBackColor = False
        '
        'Button_TACVIEW
        '
        Me.Button_TACVIEW.BackgroundImage = My.Resources.Resources.MODULE_TACVIEW
        Me.Button_TACVIEW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_TACVIEW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_TACVIEW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_TACVIEW.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_TACVIEW.ForeColor = System.Drawing.Color.Black
        Me.Button_TACVIEW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_TACVIEW.Location = New System.Drawing.Point(4, 4)
        Me.Button_TACVIEW.Name = "Button_TACVIEW"
        Me.Button_TACVIEW.Size = New System.Drawing.Size(190, 282)
        Me.Button_TACVIEW.TabIndex = 1480
        Me.Button_TACVIEW.TabStop = False
        Me.Button_TACVIEW.Tag = "MODULE"
        Me.Button_TACVIEW.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_TACVIEW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_TACVIEW, "TACVIEW For DCS World")
        Me.Button_TACVIEW.UseVisualStyleBackColor = True
        '
        'Panel_SRS
        '
        Me.Panel_SRS.Controls.Add(Me.Button_SHOP_SRS)
        Me.Panel_SRS.Controls.Add(Me.Button_SRS)
        Me.Panel_SRS.Location = New System.Drawing.Point(204, 3)
        Me.Panel_SRS.Name = "Panel_SRS"
        Me.Panel_SRS.Size = New System.Drawing.Size(195, 286)
        Me.Panel_SRS.TabIndex = 1482
        Me.Panel_SRS.Tag = "RadioMaven"
        '
        'Button_SHOP_SRS
        '
        Me.Button_SHOP_SRS.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_SRS.BackgroundImage = CType(resources.GetObject("Button_SHOP_SRS.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_SRS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_SRS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_SRS.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_SRS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_SRS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_SRS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_SRS.Location = New System.Drawing.Point(11, 266)
        Me.Button_SHOP_SRS.Name = "Button_SHOP_SRS"
        Me.Button_SHOP_SRS.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_SRS.TabIndex = 1235
        Me.Button_SHOP_SRS.TabStop = False
        Me.Button_SHOP_SRS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_SHOP_SRS.UseVisualStyleBackColor = False
        '
        'Button_SRS
        '
        Me.Button_SRS.BackgroundImage = My.Resources.Resources.MODULE_SRS
        Me.Button_SRS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SRS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SRS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SRS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SRS.ForeColor = System.Drawing.Color.Black
        Me.Button_SRS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SRS.Location = New System.Drawing.Point(4, 4)
        Me.Button_SRS.Name = "Button_SRS"
        Me.Button_SRS.Size = New System.Drawing.Size(190, 282)
        Me.Button_SRS.TabIndex = 1481
        Me.Button_SRS.TabStop = False
        Me.Button_SRS.Tag = "MODULE"
        Me.Button_SRS.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_SRS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SRS, "SRS For DCS World")
        Me.Button_SRS.UseVisualStyleBackColor = True
        '
        'TAB_CONTROL_MODULE_UNLICENSED
        '
        Me.TAB_CONTROL_MODULE_UNLICENSED.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_UNLICENSED.Controls.Add(Me.FLOW_PANEL_UNLICENSED)
        Me.TAB_CONTROL_MODULE_UNLICENSED.Controls.Add(Me.MetroSetLabel_UNOFFICAL_SCAN)
        Me.TAB_CONTROL_MODULE_UNLICENSED.Font = Nothing
        Me.TAB_CONTROL_MODULE_UNLICENSED.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_UNLICENSED.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_UNLICENSED.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_UNLICENSED.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_UNLICENSED.Name = "TAB_CONTROL_MODULE_UNLICENSED"
        Me.TAB_CONTROL_MODULE_UNLICENSED.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_UNLICENSED.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_UNLICENSED.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MODULE_UNLICENSED.TabIndex = 6
        Me.TAB_CONTROL_MODULE_UNLICENSED.Text = "Unlicensed"
        Me.TAB_CONTROL_MODULE_UNLICENSED.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_UNLICENSED.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_UNLICENSED.ToolTipText = Nothing
        '
        'FLOW_PANEL_UNLICENSED
        '
        Me.FLOW_PANEL_UNLICENSED.Controls.Add(Me.Panel_A4EC_FREE)
        Me.FLOW_PANEL_UNLICENSED.Controls.Add(Me.Panel_MB339_FREE)
        Me.FLOW_PANEL_UNLICENSED.Controls.Add(Me.Panel_T45C_FREE)
        Me.FLOW_PANEL_UNLICENSED.Controls.Add(Me.Panel_UH60L_FREE)
        Me.FLOW_PANEL_UNLICENSED.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_UNLICENSED.Name = "FLOW_PANEL_UNLICENSED"
        Me.FLOW_PANEL_UNLICENSED.Size = New System.Drawing.Size(1231, 380)
        Me.FLOW_PANEL_UNLICENSED.TabIndex = 1484
        '
        'Panel_A4EC_FREE
        '
        Me.Panel_A4EC_FREE.Controls.Add(Me.Button_SHOP_A4EC)
        Me.Panel_A4EC_FREE.Controls.Add(Me.Button_A4EC)
        Me.Panel_A4EC_FREE.Location = New System.Drawing.Point(3, 3)
        Me.Panel_A4EC_FREE.Name = "Panel_A4EC_FREE"
        Me.Panel_A4EC_FREE.Size = New System.Drawing.Size(195, 286)
        Me.Panel_A4EC_FREE.TabIndex = 1480
        Me.Panel_A4EC_FREE.Tag = "DCS, Community, LT-ATK, PostWar"
        '
        'Button_SHOP_A4EC
        '
        Me.Button_SHOP_A4EC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_A4EC.BackgroundImage = CType(resources.GetObject("Button_SHOP_A4EC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_A4EC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_A4EC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_A4EC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_A4EC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_A4EC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_A4EC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_A4EC.Location = New System.Drawing.Point(11, 266)
        Me.Button_SHOP_A4EC.Name = "Button_SHOP_A4EC"
        Me.Button_SHOP_A4EC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_A4EC.TabIndex = 1205
        Me.Button_SHOP_A4EC.TabStop = False
        Me.Button_SHOP_A4EC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_SHOP_A4EC.UseVisualStyleBackColor = False
        '
        'Button_A4EC
        '
        Me.Button_A4EC.BackgroundImage = My.Resources.Resources.MODULE_A4EC
        Me.Button_A4EC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_A4EC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_A4EC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_A4EC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_A4EC.ForeColor = System.Drawing.Color.Black
        Me.Button_A4EC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_A4EC.Location = New System.Drawing.Point(4, 4)
        Me.Button_A4EC.Name = "Button_A4EC"
        Me.Button_A4EC.Size = New System.Drawing.Size(190, 282)
        Me.Button_A4EC.TabIndex = 1479
        Me.Button_A4EC.TabStop = False
        Me.Button_A4EC.Tag = "MODULE"
        Me.Button_A4EC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_A4EC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_A4EC, "DCS: A-4E-C Skyhawk Community Module")
        Me.Button_A4EC.UseVisualStyleBackColor = True
        '
        'Panel_MB339_FREE
        '
        Me.Panel_MB339_FREE.Controls.Add(Me.Button_MANUAL_MB339A_FREE)
        Me.Panel_MB339_FREE.Controls.Add(Me.Button_SHOP_MB339A_FREE)
        Me.Panel_MB339_FREE.Controls.Add(Me.Button_MB339A_FREE)
        Me.Panel_MB339_FREE.Location = New System.Drawing.Point(204, 3)
        Me.Panel_MB339_FREE.Name = "Panel_MB339_FREE"
        Me.Panel_MB339_FREE.Size = New System.Drawing.Size(195, 286)
        Me.Panel_MB339_FREE.TabIndex = 1481
        Me.Panel_MB339_FREE.Tag = "DCS, IndiaFoxtEcho, LT-ATK, PostWar"
        '
        'Button_MANUAL_MB339A_FREE
        '
        Me.Button_MANUAL_MB339A_FREE.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_MB339A_FREE.BackgroundImage = CType(resources.GetObject("Button_MANUAL_MB339A_FREE.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_MB339A_FREE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_MB339A_FREE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_MB339A_FREE.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_MB339A_FREE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_MB339A_FREE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_MB339A_FREE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_MB339A_FREE.Location = New System.Drawing.Point(11, 266)
        Me.Button_MANUAL_MB339A_FREE.Name = "Button_MANUAL_MB339A_FREE"
        Me.Button_MANUAL_MB339A_FREE.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_MB339A_FREE.TabIndex = 1208
        Me.Button_MANUAL_MB339A_FREE.TabStop = False
        Me.Button_MANUAL_MB339A_FREE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_MANUAL_MB339A_FREE.UseVisualStyleBackColor = False
        '
        'Button_SHOP_MB339A_FREE
        '
        Me.Button_SHOP_MB339A_FREE.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_MB339A_FREE.BackgroundImage = CType(resources.GetObject("Button_SHOP_MB339A_FREE.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_MB339A_FREE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_MB339A_FREE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_MB339A_FREE.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_MB339A_FREE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_MB339A_FREE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_MB339A_FREE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_MB339A_FREE.Location = New System.Drawing.Point(34, 266)
        Me.Button_SHOP_MB339A_FREE.Name = "Button_SHOP_MB339A_FREE"
        Me.Button_SHOP_MB339A_FREE.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_MB339A_FREE.TabIndex = 1209
        Me.Button_SHOP_MB339A_FREE.TabStop = False
        Me.Button_SHOP_MB339A_FREE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_SHOP_MB339A_FREE.UseVisualStyleBackColor = False
        '
        'Button_MB339A_FREE
        '
        Me.Button_MB339A_FREE.BackgroundImage = My.Resources.Resources.MODULE_MB339APAN
        Me.Button_MB339A_FREE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MB339A_FREE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MB339A_FREE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MB339A_FREE.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MB339A_FREE.ForeColor = System.Drawing.Color.Black
        Me.Button_MB339A_FREE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MB339A_FREE.Location = New System.Drawing.Point(4, 4)
        Me.Button_MB339A_FREE.Name = "Button_MB339A_FREE"
        Me.Button_MB339A_FREE.Size = New System.Drawing.Size(190, 282)
        Me.Button_MB339A_FREE.TabIndex = 1478
        Me.Button_MB339A_FREE.TabStop = False
        Me.Button_MB339A_FREE.Tag = "MODULE"
        Me.Button_MB339A_FREE.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_MB339A_FREE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MB339A_FREE, "DCS: MP-339A Community Module")
        Me.Button_MB339A_FREE.UseVisualStyleBackColor = True
        '
        'Panel_T45C_FREE
        '
        Me.Panel_T45C_FREE.Controls.Add(Me.Button_MANUAL_T45C)
        Me.Panel_T45C_FREE.Controls.Add(Me.Button_SHOP_T45C)
        Me.Panel_T45C_FREE.Controls.Add(Me.Button_T45)
        Me.Panel_T45C_FREE.Location = New System.Drawing.Point(405, 3)
        Me.Panel_T45C_FREE.Name = "Panel_T45C_FREE"
        Me.Panel_T45C_FREE.Size = New System.Drawing.Size(195, 286)
        Me.Panel_T45C_FREE.TabIndex = 1482
        Me.Panel_T45C_FREE.Tag = "DCS, VNAO, Trainer, Digital"
        '
        'Button_MANUAL_T45C
        '
        Me.Button_MANUAL_T45C.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_T45C.BackgroundImage = CType(resources.GetObject("Button_MANUAL_T45C.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_T45C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_T45C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_T45C.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_T45C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_T45C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_T45C.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_T45C.Location = New System.Drawing.Point(11, 266)
        Me.Button_MANUAL_T45C.Name = "Button_MANUAL_T45C"
        Me.Button_MANUAL_T45C.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_T45C.TabIndex = 1212
        Me.Button_MANUAL_T45C.TabStop = False
        Me.Button_MANUAL_T45C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_MANUAL_T45C.UseVisualStyleBackColor = False
        '
        'Button_SHOP_T45C
        '
        Me.Button_SHOP_T45C.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_T45C.BackgroundImage = CType(resources.GetObject("Button_SHOP_T45C.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_T45C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_T45C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_T45C.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_T45C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_T45C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_T45C.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_T45C.Location = New System.Drawing.Point(30, 266)
        Me.Button_SHOP_T45C.Name = "Button_SHOP_T45C"
        Me.Button_SHOP_T45C.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_T45C.TabIndex = 1213
        Me.Button_SHOP_T45C.TabStop = False
        Me.Button_SHOP_T45C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_SHOP_T45C.UseVisualStyleBackColor = False
        '
        'Button_T45
        '
        Me.Button_T45.BackgroundImage = My.Resources.Resources.MODULE_T45
        Me.Button_T45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_T45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_T45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_T45.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_T45.ForeColor = System.Drawing.Color.Black
        Me.Button_T45.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_T45.Location = New System.Drawing.Point(4, 4)
        Me.Button_T45.Name = "Button_T45"
        Me.Button_T45.Size = New System.Drawing.Size(190, 282)
        Me.Button_T45.TabIndex = 1477
        Me.Button_T45.TabStop = False
        Me.Button_T45.Tag = "MODULE"
        Me.Button_T45.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_T45.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_T45, "DCS: T-45C GOSHawk Community Module")
        Me.Button_T45.UseVisualStyleBackColor = True
        '
        'Panel_UH60L_FREE
        '
        Me.Panel_UH60L_FREE.Controls.Add(Me.Button_MANUAL_UH60L)
        Me.Panel_UH60L_FREE.Controls.Add(Me.Button_SHOP_UH60L)
        Me.Panel_UH60L_FREE.Controls.Add(Me.Button_UH60L)
        Me.Panel_UH60L_FREE.Location = New System.Drawing.Point(606, 3)
        Me.Panel_UH60L_FREE.Name = "Panel_UH60L_FREE"
        Me.Panel_UH60L_FREE.Size = New System.Drawing.Size(195, 286)
        Me.Panel_UH60L_FREE.TabIndex = 1483
        Me.Panel_UH60L_FREE.Tag = "DCS, Community, UTILITY, Digital"
        '
        'Button_MANUAL_UH60L
        '
        Me.Button_MANUAL_UH60L.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_UH60L.BackgroundImage = CType(resources.GetObject("Button_MANUAL_UH60L.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_UH60L.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_UH60L.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_UH60L.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_UH60L.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_UH60L.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_UH60L.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_UH60L.Location = New System.Drawing.Point(11, 266)
        Me.Button_MANUAL_UH60L.Name = "Button_MANUAL_UH60L"
        Me.Button_MANUAL_UH60L.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_UH60L.TabIndex = 1216
        Me.Button_MANUAL_UH60L.TabStop = False
        Me.Button_MANUAL_UH60L.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_MANUAL_UH60L.UseVisualStyleBackColor = False
        '
        'Button_SHOP_UH60L
        '
        Me.Button_SHOP_UH60L.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_UH60L.BackgroundImage = CType(resources.GetObject("Button_SHOP_UH60L.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_UH60L.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_UH60L.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_UH60L.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_UH60L.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_UH60L.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_UH60L.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_UH60L.Location = New System.Drawing.Point(34, 266)
        Me.Button_SHOP_UH60L.Name = "Button_SHOP_UH60L"
        Me.Button_SHOP_UH60L.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_UH60L.TabIndex = 1217
        Me.Button_SHOP_UH60L.TabStop = False
        Me.Button_SHOP_UH60L.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_SHOP_UH60L.UseVisualStyleBackColor = False
        '
        'Button_UH60L
        '
        Me.Button_UH60L.BackgroundImage = My.Resources.Resources.MODULE_UH60L
        Me.Button_UH60L.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UH60L.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UH60L.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UH60L.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UH60L.ForeColor = System.Drawing.Color.Black
        Me.Button_UH60L.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UH60L.Location = New System.Drawing.Point(4, 4)
        Me.Button_UH60L.Name = "Button_UH60L"
        Me.Button_UH60L.Size = New System.Drawing.Size(190, 282)
        Me.Button_UH60L.TabIndex = 1476
        Me.Button_UH60L.TabStop = False
        Me.Button_UH60L.Tag = "MODULE"
        Me.Button_UH60L.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER"
        Me.Button_UH60L.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UH60L, "DCS: UH-60L Community Module")
        Me.Button_UH60L.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_UNOFFICAL_SCAN
        '
        Me.MetroSetLabel_UNOFFICAL_SCAN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_UNOFFICAL_SCAN.IsDerivedStyle = True
        Me.MetroSetLabel_UNOFFICAL_SCAN.Location = New System.Drawing.Point(186, 392)
        Me.MetroSetLabel_UNOFFICAL_SCAN.Name = "MetroSetLabel_UNOFFICAL_SCAN"
        Me.MetroSetLabel_UNOFFICAL_SCAN.Size = New System.Drawing.Size(862, 149)
        Me.MetroSetLabel_UNOFFICAL_SCAN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_UNOFFICAL_SCAN.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_UNOFFICAL_SCAN.TabIndex = 1460
        Me.MetroSetLabel_UNOFFICAL_SCAN.Text = resources.GetString("MetroSetLabel_UNOFFICAL_SCAN.Text")
        Me.MetroSetLabel_UNOFFICAL_SCAN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MetroSetLabel_UNOFFICAL_SCAN.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_UNOFFICAL_SCAN.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_MODULE_UNSUPPORTED
        '
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.AutoScroll = True
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Controls.Add(Me.FLOW_PANEL_UNSUPPORTED)
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Font = Nothing
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Name = "TAB_CONTROL_MODULE_UNSUPPORTED"
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.TabIndex = 8
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Text = "Discontinued / Unsupported"
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.ToolTipText = Nothing
        '
        'FLOW_PANEL_UNSUPPORTED
        '
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.Panel_HAWK)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.Panel_TRAIN_CORE)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.Panel_TRAIN_A10A)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.Panel_TRAIN_F15C)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.Panel_TRAIN_SU25A)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.Panel_TRAIN_SU25T)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.Panel_TRAIN_KA50)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.Panel_TRAIN_UH1H)
        Me.FLOW_PANEL_UNSUPPORTED.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_UNSUPPORTED.Name = "FLOW_PANEL_UNSUPPORTED"
        Me.FLOW_PANEL_UNSUPPORTED.Size = New System.Drawing.Size(1210, 586)
        Me.FLOW_PANEL_UNSUPPORTED.TabIndex = 1496
        '
        'Panel_HAWK
        '
        Me.Panel_HAWK.Controls.Add(Me.Button_HAWK)
        Me.Panel_HAWK.Location = New System.Drawing.Point(3, 3)
        Me.Panel_HAWK.Name = "Panel_HAWK"
        Me.Panel_HAWK.Size = New System.Drawing.Size(195, 286)
        Me.Panel_HAWK.TabIndex = 1488
        Me.Panel_HAWK.Tag = "DCS, VEAO, LT-ATK"
        '
        'Button_HAWK
        '
        Me.Button_HAWK.BackgroundImage = My.Resources.Resources.MODULE_HAWK
        Me.Button_HAWK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_HAWK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HAWK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HAWK.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HAWK.ForeColor = System.Drawing.Color.Black
        Me.Button_HAWK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HAWK.Location = New System.Drawing.Point(4, 4)
        Me.Button_HAWK.Name = "Button_HAWK"
        Me.Button_HAWK.Size = New System.Drawing.Size(190, 282)
        Me.Button_HAWK.TabIndex = 1480
        Me.Button_HAWK.TabStop = False
        Me.Button_HAWK.Tag = "MODULE"
        Me.Button_HAWK.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_HAWK.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HAWK, "DCS: Hawk T.1A Module")
        Me.Button_HAWK.UseVisualStyleBackColor = True
        '
        'Panel_TRAIN_CORE
        '
        Me.Panel_TRAIN_CORE.Controls.Add(Me.Button_TRAIN_CORE)
        Me.Panel_TRAIN_CORE.Location = New System.Drawing.Point(204, 3)
        Me.Panel_TRAIN_CORE.Name = "Panel_TRAIN_CORE"
        Me.Panel_TRAIN_CORE.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRAIN_CORE.TabIndex = 1489
        Me.Panel_TRAIN_CORE.Tag = "FC3, Eagle Dynamics"
        '
        'Button_TRAIN_CORE
        '
        Me.Button_TRAIN_CORE.BackgroundImage = My.Resources.Resources.MODULE_TRAIN_CORE
        Me.Button_TRAIN_CORE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_TRAIN_CORE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_TRAIN_CORE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_TRAIN_CORE.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_TRAIN_CORE.ForeColor = System.Drawing.Color.Black
        Me.Button_TRAIN_CORE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_TRAIN_CORE.Location = New System.Drawing.Point(4, 4)
        Me.Button_TRAIN_CORE.Name = "Button_TRAIN_CORE"
        Me.Button_TRAIN_CORE.Size = New System.Drawing.Size(190, 282)
        Me.Button_TRAIN_CORE.TabIndex = 1481
        Me.Button_TRAIN_CORE.TabStop = False
        Me.Button_TRAIN_CORE.Tag = "MODULE"
        Me.Button_TRAIN_CORE.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_TRAIN_CORE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_TRAIN_CORE, "Flaming Cliffs 3 Training Core Video Module")
        Me.Button_TRAIN_CORE.UseVisualStyleBackColor = True
        '
        'Panel_TRAIN_A10A
        '
        Me.Panel_TRAIN_A10A.Controls.Add(Me.Button_TRAIN_A10A)
        Me.Panel_TRAIN_A10A.Location = New System.Drawing.Point(405, 3)
        Me.Panel_TRAIN_A10A.Name = "Panel_TRAIN_A10A"
        Me.Panel_TRAIN_A10A.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRAIN_A10A.TabIndex = 1490
        Me.Panel_TRAIN_A10A.Tag = "FC3, Eagle Dynamics"
        '
        'Button_TRAIN_A10A
        '
        Me.Button_TRAIN_A10A.BackgroundImage = My.Resources.Resources.MODULE_TRAIN_A_10A
        Me.Button_TRAIN_A10A.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_TRAIN_A10A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_TRAIN_A10A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_TRAIN_A10A.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_TRAIN_A10A.ForeColor = System.Drawing.Color.Black
        Me.Button_TRAIN_A10A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_TRAIN_A10A.Location = New System.Drawing.Point(4, 4)
        Me.Button_TRAIN_A10A.Name = "Button_TRAIN_A10A"
        Me.Button_TRAIN_A10A.Size = New System.Drawing.Size(190, 282)
        Me.Button_TRAIN_A10A.TabIndex = 1482
        Me.Button_TRAIN_A10A.TabStop = False
        Me.Button_TRAIN_A10A.Tag = "MODULE"
        Me.Button_TRAIN_A10A.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_TRAIN_A10A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_TRAIN_A10A, "Flaming Cliffs 3 Training A-10A Video Module")
        Me.Button_TRAIN_A10A.UseVisualStyleBackColor = True
        '
        'Panel_TRAIN_F15C
        '
        Me.Panel_TRAIN_F15C.Controls.Add(Me.Button_TRAIN_F15C)
        Me.Panel_TRAIN_F15C.Location = New System.Drawing.Point(606, 3)
        Me.Panel_TRAIN_F15C.Name = "Panel_TRAIN_F15C"
        Me.Panel_TRAIN_F15C.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRAIN_F15C.TabIndex = 1491
        Me.Panel_TRAIN_F15C.Tag = "FC3, Eagle Dynamics"
        '
        'Button_TRAIN_F15C
        '
        Me.Button_TRAIN_F15C.BackgroundImage = My.Resources.Resources.MODULE_TRAIN_F_15C
    End Sub

End Class
