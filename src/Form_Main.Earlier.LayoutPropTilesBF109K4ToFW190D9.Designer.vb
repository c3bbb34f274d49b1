Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Button_INSTALL_SU33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_SU33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_SU33.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_SU33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_SU33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_SU33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_SU33.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_SU33.Name = "Button_INSTALL_SU33"
        Me.Button_INSTALL_SU33.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_SU33.TabIndex = 1374
        Me.Button_INSTALL_SU33.TabStop = False
        Me.Button_INSTALL_SU33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_SU33, "Install Module")
        Me.Button_INSTALL_SU33.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_SU33
        '
        Me.Button_UNINSTALL_SU33.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_SU33.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_SU33.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_SU33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_SU33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_SU33.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_SU33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_SU33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_SU33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_SU33.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_SU33.Name = "Button_UNINSTALL_SU33"
        Me.Button_UNINSTALL_SU33.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_SU33.TabIndex = 1375
        Me.Button_UNINSTALL_SU33.TabStop = False
        Me.Button_UNINSTALL_SU33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_SU33, "Uninstall Module")
        Me.Button_UNINSTALL_SU33.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_SU33
        '
        Me.Button_MANUAL_SU33.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_SU33.BackgroundImage = CType(resources.GetObject("Button_MANUAL_SU33.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_SU33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_SU33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_SU33.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_SU33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_SU33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_SU33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_SU33.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_SU33.Name = "Button_MANUAL_SU33"
        Me.Button_MANUAL_SU33.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_SU33.TabIndex = 1376
        Me.Button_MANUAL_SU33.TabStop = False
        Me.Button_MANUAL_SU33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_SU33, "Module Manuals")
        Me.Button_MANUAL_SU33.UseVisualStyleBackColor = False
        '
        'Button_SHOP_SU33
        '
        Me.Button_SHOP_SU33.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_SU33.BackgroundImage = CType(resources.GetObject("Button_SHOP_SU33.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_SU33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_SU33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_SU33.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_SU33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_SU33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_SU33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_SU33.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_SU33.Name = "Button_SHOP_SU33"
        Me.Button_SHOP_SU33.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_SU33.TabIndex = 1377
        Me.Button_SHOP_SU33.TabStop = False
        Me.Button_SHOP_SU33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_SU33, "Module ED E-Shop Page")
        Me.Button_SHOP_SU33.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_SU33
        '
        Me.MetroSetCheckBox_SU33.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_SU33.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_SU33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_SU33.Checked = False
        Me.MetroSetCheckBox_SU33.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_SU33.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_SU33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_SU33.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_SU33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_SU33.IsDerivedStyle = True
        Me.MetroSetCheckBox_SU33.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_SU33.Name = "MetroSetCheckBox_SU33"
        Me.MetroSetCheckBox_SU33.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_SU33.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_SU33.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_SU33.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_SU33.TabIndex = 1373
        Me.MetroSetCheckBox_SU33.TabStop = False
        Me.MetroSetCheckBox_SU33.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_SU33.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_SU33, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_SU33
        '
        Me.Button_SU33.BackColor = System.Drawing.SystemColors.Control
        Me.Button_SU33.BackgroundImage = My.Resources.Resources.MODULE_SU33_FC3
        Me.Button_SU33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SU33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SU33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SU33.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SU33.ForeColor = System.Drawing.Color.Black
        Me.Button_SU33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SU33.Location = New System.Drawing.Point(4, 4)
        Me.Button_SU33.Name = "Button_SU33"
        Me.Button_SU33.Size = New System.Drawing.Size(190, 282)
        Me.Button_SU33.TabIndex = 1528
        Me.Button_SU33.TabStop = False
        Me.Button_SU33.Tag = "MODULE"
        Me.Button_SU33.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_SU33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SU33, "FC3: Su-33 Flanker D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Included in Flaming Cliffs III Module)")
        Me.Button_SU33.UseVisualStyleBackColor = False
        '
        'TAB_CONTROL_MODULE_PROPELLERS
        '
        Me.TAB_CONTROL_MODULE_PROPELLERS.AutoScroll = True
        Me.TAB_CONTROL_MODULE_PROPELLERS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_PROPELLERS.Controls.Add(Me.FLOW_PANEL_PROPELLER)
        Me.TAB_CONTROL_MODULE_PROPELLERS.Font = Nothing
        Me.TAB_CONTROL_MODULE_PROPELLERS.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_PROPELLERS.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_PROPELLERS.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_PROPELLERS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_PROPELLERS.Name = "TAB_CONTROL_MODULE_PROPELLERS"
        Me.TAB_CONTROL_MODULE_PROPELLERS.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_PROPELLERS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_PROPELLERS.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MODULE_PROPELLERS.TabIndex = 1
        Me.TAB_CONTROL_MODULE_PROPELLERS.Text = "Propeller Aircraft"
        Me.TAB_CONTROL_MODULE_PROPELLERS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_PROPELLERS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_PROPELLERS.ToolTipText = Nothing
        '
        'FLOW_PANEL_PROPELLER
        '
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.Panel_BF109K4)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.Panel_CEII)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.Panel_FW190A8)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.Panel_FW190D9)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.Panel_I16)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.Panel_MOSQUITO)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.Panel_P47D)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.Panel_P51D)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.Panel_SPITFIRE)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.Panel_TF51D)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.Panel_YAK52)
        Me.FLOW_PANEL_PROPELLER.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_PROPELLER.Name = "FLOW_PANEL_PROPELLER"
        Me.FLOW_PANEL_PROPELLER.Size = New System.Drawing.Size(1211, 582)
        Me.FLOW_PANEL_PROPELLER.TabIndex = 1508
        '
        'Panel_BF109K4
        '
        Me.Panel_BF109K4.Controls.Add(Me.Button_INSTALL_BF109K4)
        Me.Panel_BF109K4.Controls.Add(Me.Button_UNINSTALL_BF109K4)
        Me.Panel_BF109K4.Controls.Add(Me.Button_MANUAL_BF109K4)
        Me.Panel_BF109K4.Controls.Add(Me.Button_SHOP_BF109K4)
        Me.Panel_BF109K4.Controls.Add(Me.MetroSetCheckBox_BF109K4)
        Me.Panel_BF109K4.Controls.Add(Me.Button_STEAM_BF109K4)
        Me.Panel_BF109K4.Controls.Add(Me.Button_BF109K4)
        Me.Panel_BF109K4.Location = New System.Drawing.Point(3, 3)
        Me.Panel_BF109K4.Name = "Panel_BF109K4"
        Me.Panel_BF109K4.Size = New System.Drawing.Size(195, 286)
        Me.Panel_BF109K4.TabIndex = 1502
        Me.Panel_BF109K4.Tag = "DCS, Eagle Dynamics, Fighter, WW2"
        '
        'Button_INSTALL_BF109K4
        '
        Me.Button_INSTALL_BF109K4.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_BF109K4.BackgroundImage = CType(resources.GetObject("Button_INSTALL_BF109K4.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_BF109K4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_INSTALL_BF109K4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_BF109K4.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_BF109K4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_BF109K4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_BF109K4.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_BF109K4.Name = "Button_INSTALL_BF109K4"
        Me.Button_INSTALL_BF109K4.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_BF109K4.TabIndex = 1204
        Me.Button_INSTALL_BF109K4.TabStop = False
        Me.Button_INSTALL_BF109K4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_BF109K4, "Install Module")
        Me.Button_INSTALL_BF109K4.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_BF109K4
        '
        Me.Button_UNINSTALL_BF109K4.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_BF109K4.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_BF109K4.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_BF109K4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UNINSTALL_BF109K4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_BF109K4.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_BF109K4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_BF109K4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_BF109K4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_BF109K4.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_BF109K4.Name = "Button_UNINSTALL_BF109K4"
        Me.Button_UNINSTALL_BF109K4.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_BF109K4.TabIndex = 1205
        Me.Button_UNINSTALL_BF109K4.TabStop = False
        Me.Button_UNINSTALL_BF109K4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_BF109K4, "Uninstall Manuals")
        Me.Button_UNINSTALL_BF109K4.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_BF109K4
        '
        Me.Button_MANUAL_BF109K4.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_BF109K4.BackgroundImage = CType(resources.GetObject("Button_MANUAL_BF109K4.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_BF109K4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MANUAL_BF109K4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_BF109K4.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_BF109K4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_BF109K4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_BF109K4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_BF109K4.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_BF109K4.Name = "Button_MANUAL_BF109K4"
        Me.Button_MANUAL_BF109K4.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_BF109K4.TabIndex = 1206
        Me.Button_MANUAL_BF109K4.TabStop = False
        Me.Button_MANUAL_BF109K4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_BF109K4, "Module Manuals")
        Me.Button_MANUAL_BF109K4.UseVisualStyleBackColor = False
        '
        'Button_SHOP_BF109K4
        '
        Me.Button_SHOP_BF109K4.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_BF109K4.BackgroundImage = CType(resources.GetObject("Button_SHOP_BF109K4.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_BF109K4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SHOP_BF109K4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_BF109K4.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_BF109K4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_BF109K4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_BF109K4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_BF109K4.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_BF109K4.Name = "Button_SHOP_BF109K4"
        Me.Button_SHOP_BF109K4.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_BF109K4.TabIndex = 1207
        Me.Button_SHOP_BF109K4.TabStop = False
        Me.Button_SHOP_BF109K4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_BF109K4, "Module ED E-Shop Page")
        Me.Button_SHOP_BF109K4.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_BF109K4
        '
        Me.MetroSetCheckBox_BF109K4.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_BF109K4.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_BF109K4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_BF109K4.Checked = False
        Me.MetroSetCheckBox_BF109K4.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_BF109K4.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_BF109K4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_BF109K4.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_BF109K4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_BF109K4.IsDerivedStyle = True
        Me.MetroSetCheckBox_BF109K4.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_BF109K4.Name = "MetroSetCheckBox_BF109K4"
        Me.MetroSetCheckBox_BF109K4.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_BF109K4.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_BF109K4.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_BF109K4.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_BF109K4.TabIndex = 1193
        Me.MetroSetCheckBox_BF109K4.TabStop = False
        Me.MetroSetCheckBox_BF109K4.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_BF109K4.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_BF109K4, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_BF109K4
        '
        Me.Button_STEAM_BF109K4.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_BF109K4.BackgroundImage = CType(resources.GetObject("Button_STEAM_BF109K4.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_BF109K4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_STEAM_BF109K4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_BF109K4.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_BF109K4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_BF109K4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_BF109K4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_BF109K4.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_BF109K4.Name = "Button_STEAM_BF109K4"
        Me.Button_STEAM_BF109K4.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_BF109K4.TabIndex = 1258
        Me.Button_STEAM_BF109K4.TabStop = False
        Me.Button_STEAM_BF109K4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_BF109K4, "Module Steam Shop Page")
        Me.Button_STEAM_BF109K4.UseVisualStyleBackColor = False
        '
        'Button_BF109K4
        '
        Me.Button_BF109K4.BackColor = System.Drawing.SystemColors.Control
        Me.Button_BF109K4.BackgroundImage = My.Resources.Resources.MODULE_BF109K4
        Me.Button_BF109K4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_BF109K4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BF109K4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BF109K4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_BF109K4.ForeColor = System.Drawing.Color.Black
        Me.Button_BF109K4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_BF109K4.Location = New System.Drawing.Point(4, 4)
        Me.Button_BF109K4.Name = "Button_BF109K4"
        Me.Button_BF109K4.Size = New System.Drawing.Size(190, 282)
        Me.Button_BF109K4.TabIndex = 1501
        Me.Button_BF109K4.TabStop = False
        Me.Button_BF109K4.Tag = "MODULE"
        Me.Button_BF109K4.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_BF109K4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_BF109K4, "DCS: BF-109K4 Kurfürst")
        Me.Button_BF109K4.UseVisualStyleBackColor = False
        '
        'Panel_CEII
        '
        Me.Panel_CEII.Controls.Add(Me.MetroSetCheckBox_CE2)
        Me.Panel_CEII.Controls.Add(Me.Button_INSTALL_CE2)
        Me.Panel_CEII.Controls.Add(Me.Button_UNINSTALL_CE2)
        Me.Panel_CEII.Controls.Add(Me.Button_MANUAL_CE2)
        Me.Panel_CEII.Controls.Add(Me.Button_SHOP_CE2)
        Me.Panel_CEII.Controls.Add(Me.Button_STEAM_CEII)
        Me.Panel_CEII.Controls.Add(Me.Button_CE2)
        Me.Panel_CEII.Location = New System.Drawing.Point(204, 3)
        Me.Panel_CEII.Name = "Panel_CEII"
        Me.Panel_CEII.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CEII.TabIndex = 1503
        Me.Panel_CEII.Tag = "DCS, Magnitude3, Stunt, PostWar"
        '
        'MetroSetCheckBox_CE2
        '
        Me.MetroSetCheckBox_CE2.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CE2.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CE2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CE2.Checked = False
        Me.MetroSetCheckBox_CE2.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CE2.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CE2.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CE2.IsDerivedStyle = True
        Me.MetroSetCheckBox_CE2.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CE2.Name = "MetroSetCheckBox_CE2"
        Me.MetroSetCheckBox_CE2.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CE2.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CE2.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CE2.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CE2.TabIndex = 1199
        Me.MetroSetCheckBox_CE2.TabStop = False
        Me.MetroSetCheckBox_CE2.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CE2.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CE2, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_CE2
        '
        Me.Button_INSTALL_CE2.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CE2.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CE2.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CE2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_INSTALL_CE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CE2.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CE2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CE2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CE2.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CE2.Name = "Button_INSTALL_CE2"
        Me.Button_INSTALL_CE2.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CE2.TabIndex = 1208
        Me.Button_INSTALL_CE2.TabStop = False
        Me.Button_INSTALL_CE2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CE2, "Install Module")
        Me.Button_INSTALL_CE2.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CE2
        '
        Me.Button_UNINSTALL_CE2.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CE2.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CE2.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CE2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UNINSTALL_CE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CE2.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CE2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CE2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CE2.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CE2.Name = "Button_UNINSTALL_CE2"
        Me.Button_UNINSTALL_CE2.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CE2.TabIndex = 1209
        Me.Button_UNINSTALL_CE2.TabStop = False
        Me.Button_UNINSTALL_CE2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CE2, "Uninstall Manuals")
        Me.Button_UNINSTALL_CE2.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CE2
        '
        Me.Button_MANUAL_CE2.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CE2.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CE2.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CE2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MANUAL_CE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CE2.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CE2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CE2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CE2.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CE2.Name = "Button_MANUAL_CE2"
        Me.Button_MANUAL_CE2.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CE2.TabIndex = 1210
        Me.Button_MANUAL_CE2.TabStop = False
        Me.Button_MANUAL_CE2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CE2, "Module Manuals")
        Me.Button_MANUAL_CE2.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CE2
        '
        Me.Button_SHOP_CE2.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CE2.BackgroundImage = CType(resources.GetObject("Button_SHOP_CE2.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CE2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SHOP_CE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CE2.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CE2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CE2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CE2.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CE2.Name = "Button_SHOP_CE2"
        Me.Button_SHOP_CE2.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CE2.TabIndex = 1211
        Me.Button_SHOP_CE2.TabStop = False
        Me.Button_SHOP_CE2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CE2, "Module ED E-Shop Page")
        Me.Button_SHOP_CE2.UseVisualStyleBackColor = False
        '
        'Button_STEAM_CEII
        '
        Me.Button_STEAM_CEII.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_CEII.BackgroundImage = CType(resources.GetObject("Button_STEAM_CEII.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_CEII.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_STEAM_CEII.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_CEII.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_CEII.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_CEII.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_CEII.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_CEII.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_CEII.Name = "Button_STEAM_CEII"
        Me.Button_STEAM_CEII.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_CEII.TabIndex = 1259
        Me.Button_STEAM_CEII.TabStop = False
        Me.Button_STEAM_CEII.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_CEII, "Module Steam Shop Page")
        Me.Button_STEAM_CEII.UseVisualStyleBackColor = False
        '
        'Button_CE2
        '
        Me.Button_CE2.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CE2.BackgroundImage = My.Resources.Resources.MODULE_CHRISTENEAGLE_II
        Me.Button_CE2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CE2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CE2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CE2.ForeColor = System.Drawing.Color.Black
        Me.Button_CE2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CE2.Location = New System.Drawing.Point(4, 4)
        Me.Button_CE2.Name = "Button_CE2"
        Me.Button_CE2.Size = New System.Drawing.Size(190, 282)
        Me.Button_CE2.TabIndex = 1500
        Me.Button_CE2.TabStop = False
        Me.Button_CE2.Tag = "MODULE"
        Me.Button_CE2.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CE2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CE2, "DCS: Christen Eagle II")
        Me.Button_CE2.UseVisualStyleBackColor = False
        '
        'Panel_FW190A8
        '
        Me.Panel_FW190A8.Controls.Add(Me.MetroSetCheckBox_FW190A8)
        Me.Panel_FW190A8.Controls.Add(Me.Button_INSTALL_FW190A8)
        Me.Panel_FW190A8.Controls.Add(Me.Button_UNINSTALL_FW190A8)
        Me.Panel_FW190A8.Controls.Add(Me.Button_MANUAL_FW190A8)
        Me.Panel_FW190A8.Controls.Add(Me.Button_SHOP_FW190A8)
        Me.Panel_FW190A8.Controls.Add(Me.Button_STEAM_FW190A8)
        Me.Panel_FW190A8.Controls.Add(Me.Button_FW190A8)
        Me.Panel_FW190A8.Location = New System.Drawing.Point(405, 3)
        Me.Panel_FW190A8.Name = "Panel_FW190A8"
        Me.Panel_FW190A8.Size = New System.Drawing.Size(195, 286)
        Me.Panel_FW190A8.TabIndex = 1504
        Me.Panel_FW190A8.Tag = "DCS, Eagle Dynamics, Fighter, WW2"
        '
        'MetroSetCheckBox_FW190A8
        '
        Me.MetroSetCheckBox_FW190A8.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_FW190A8.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_FW190A8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_FW190A8.Checked = False
        Me.MetroSetCheckBox_FW190A8.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_FW190A8.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_FW190A8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_FW190A8.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_FW190A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_FW190A8.IsDerivedStyle = True
        Me.MetroSetCheckBox_FW190A8.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_FW190A8.Name = "MetroSetCheckBox_FW190A8"
        Me.MetroSetCheckBox_FW190A8.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_FW190A8.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_FW190A8.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_FW190A8.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_FW190A8.TabIndex = 1200
        Me.MetroSetCheckBox_FW190A8.TabStop = False
        Me.MetroSetCheckBox_FW190A8.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_FW190A8.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_FW190A8, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_FW190A8
        '
        Me.Button_INSTALL_FW190A8.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_FW190A8.BackgroundImage = CType(resources.GetObject("Button_INSTALL_FW190A8.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_FW190A8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_INSTALL_FW190A8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_FW190A8.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_FW190A8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_FW190A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_FW190A8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_FW190A8.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_FW190A8.Name = "Button_INSTALL_FW190A8"
        Me.Button_INSTALL_FW190A8.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_FW190A8.TabIndex = 1212
        Me.Button_INSTALL_FW190A8.TabStop = False
        Me.Button_INSTALL_FW190A8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_FW190A8, "Install Module")
        Me.Button_INSTALL_FW190A8.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_FW190A8
        '
        Me.Button_UNINSTALL_FW190A8.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_FW190A8.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_FW190A8.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_FW190A8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UNINSTALL_FW190A8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_FW190A8.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_FW190A8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_FW190A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_FW190A8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_FW190A8.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_FW190A8.Name = "Button_UNINSTALL_FW190A8"
        Me.Button_UNINSTALL_FW190A8.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_FW190A8.TabIndex = 1213
        Me.Button_UNINSTALL_FW190A8.TabStop = False
        Me.Button_UNINSTALL_FW190A8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_FW190A8, "Uninstall Manuals")
        Me.Button_UNINSTALL_FW190A8.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_FW190A8
        '
        Me.Button_MANUAL_FW190A8.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_FW190A8.BackgroundImage = CType(resources.GetObject("Button_MANUAL_FW190A8.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_FW190A8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MANUAL_FW190A8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_FW190A8.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_FW190A8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_FW190A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_FW190A8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_FW190A8.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_FW190A8.Name = "Button_MANUAL_FW190A8"
        Me.Button_MANUAL_FW190A8.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_FW190A8.TabIndex = 1214
        Me.Button_MANUAL_FW190A8.TabStop = False
        Me.Button_MANUAL_FW190A8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_FW190A8, "Module Manuals")
        Me.Button_MANUAL_FW190A8.UseVisualStyleBackColor = False
        '
        'Button_SHOP_FW190A8
        '
        Me.Button_SHOP_FW190A8.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_FW190A8.BackgroundImage = CType(resources.GetObject("Button_SHOP_FW190A8.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_FW190A8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SHOP_FW190A8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_FW190A8.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_FW190A8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_FW190A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_FW190A8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_FW190A8.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_FW190A8.Name = "Button_SHOP_FW190A8"
        Me.Button_SHOP_FW190A8.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_FW190A8.TabIndex = 1215
        Me.Button_SHOP_FW190A8.TabStop = False
        Me.Button_SHOP_FW190A8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_FW190A8, "Module ED E-Shop Page")
        Me.Button_SHOP_FW190A8.UseVisualStyleBackColor = False
        '
        'Button_STEAM_FW190A8
        '
        Me.Button_STEAM_FW190A8.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_FW190A8.BackgroundImage = CType(resources.GetObject("Button_STEAM_FW190A8.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_FW190A8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_STEAM_FW190A8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_FW190A8.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FW190A8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_FW190A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FW190A8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_FW190A8.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_FW190A8.Name = "Button_STEAM_FW190A8"
        Me.Button_STEAM_FW190A8.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_FW190A8.TabIndex = 1260
        Me.Button_STEAM_FW190A8.TabStop = False
        Me.Button_STEAM_FW190A8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FW190A8, "Module Steam Shop Page")
        Me.Button_STEAM_FW190A8.UseVisualStyleBackColor = False
        '
        'Button_FW190A8
        '
        Me.Button_FW190A8.BackColor = System.Drawing.SystemColors.Control
        Me.Button_FW190A8.BackgroundImage = My.Resources.Resources.MODULE_FW190A8
        Me.Button_FW190A8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_FW190A8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_FW190A8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_FW190A8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_FW190A8.ForeColor = System.Drawing.Color.Black
        Me.Button_FW190A8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_FW190A8.Location = New System.Drawing.Point(4, 4)
        Me.Button_FW190A8.Name = "Button_FW190A8"
        Me.Button_FW190A8.Size = New System.Drawing.Size(190, 282)
        Me.Button_FW190A8.TabIndex = 1499
        Me.Button_FW190A8.TabStop = False
        Me.Button_FW190A8.Tag = "MODULE"
        Me.Button_FW190A8.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_FW190A8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_FW190A8, "DCS: FW-190A8 Anton")
        Me.Button_FW190A8.UseVisualStyleBackColor = False
        '
        'Panel_FW190D9
        '
        Me.Panel_FW190D9.Controls.Add(Me.MetroSetCheckBox_FW190D9)
        Me.Panel_FW190D9.Controls.Add(Me.Button_INSTALL_FW190D9)
        Me.Panel_FW190D9.Controls.Add(Me.Button_UNINSTALL_FW190D9)
        Me.Panel_FW190D9.Controls.Add(Me.Button_MANUAL_FW190D9)
        Me.Panel_FW190D9.Controls.Add(Me.Button_SHOP_FW190D9)
        Me.Panel_FW190D9.Controls.Add(Me.Button_STEAM_FW190D9)
        Me.Panel_FW190D9.Controls.Add(Me.Button_FW190D9)
        Me.Panel_FW190D9.Location = New System.Drawing.Point(606, 3)
        Me.Panel_FW190D9.Name = "Panel_FW190D9"
        Me.Panel_FW190D9.Size = New System.Drawing.Size(195, 286)
        Me.Panel_FW190D9.TabIndex = 1505
        Me.Panel_FW190D9.Tag = "DCS, Eagle Dynamics, Fighter, WW2"
        '
        'MetroSetCheckBox_FW190D9
        '
        Me.MetroSetCheckBox_FW190D9.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_FW190D9.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_FW190D9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_FW190D9.Checked = False
        Me.MetroSetCheckBox_FW190D9.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_FW190D9.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_FW190D9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_FW190D9.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_FW190D9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_FW190D9.IsDerivedStyle = True
        Me.MetroSetCheckBox_FW190D9.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_FW190D9.Name = "MetroSetCheckBox_FW190D9"
        Me.MetroSetCheckBox_FW190D9.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_FW190D9.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_FW190D9.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_FW190D9.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_FW190D9.TabIndex = 1201
        Me.MetroSetCheckBox_FW190D9.TabStop = False
        Me.MetroSetCheckBox_FW190D9.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_FW190D9.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_FW190D9, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_FW190D9
        '
        Me.Button_INSTALL_FW190D9.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_FW190D9.BackgroundImage = CType(resources.GetObject("Button_INSTALL_FW190D9.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_FW190D9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_INSTALL_FW190D9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_FW190D9.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_FW190D9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_FW190D9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_FW190D9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_FW190D9.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_FW190D9.Name = "Button_INSTALL_FW190D9"
        Me.Button_INSTALL_FW190D9.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_FW190D9.TabIndex = 1216
        Me.Button_INSTALL_FW190D9.TabStop = False
        Me.Button_INSTALL_FW190D9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_FW190D9, "Install Module")
        Me.Button_INSTALL_FW190D9.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_FW190D9
        '
        Me.Button_UNINSTALL_FW190D9.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_FW190D9.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_FW190D9.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_FW190D9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UNINSTALL_FW190D9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_FW190D9.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_FW190D9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_FW190D9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_FW190D9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_FW190D9.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_FW190D9.Name = "Button_UNINSTALL_FW190D9"
        Me.Button_UNINSTALL_FW190D9.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_FW190D9.TabIndex = 1217
        Me.Button_UNINSTALL_FW190D9.TabStop = False
        Me.Button_UNINSTALL_FW190D9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_FW190D9, "Uninstall Manuals")
        Me.Button_UNINSTALL_FW190D9.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_FW190D9
        '
        Me.Button_MANUAL_FW190D9.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_FW190D9.BackgroundImage = CType(resources.GetObject("Button_MANUAL_FW190D9.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_FW190D9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MANUAL_FW190D9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_FW190D9.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_FW190D9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_FW190D9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_FW190D9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_FW190D9.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_FW190D9.Name = "Button_MANUAL_FW190D9"
        Me.Button_MANUAL_FW190D9.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_FW190D9.TabIndex = 1218
        Me.Button_MANUAL_FW190D9.TabStop = False
        Me.Button_MANUAL_FW190D9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_FW190D9, "Module Manuals")
        Me.Button_MANUAL_FW190D9.UseVisualStyleBackColor = False
        '
        'Button_SHOP_FW190D9
        '
        Me.Button_SHOP_FW190D9.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_FW190D9.BackgroundImage = CType(resources.GetObject("Button_SHOP_FW190D9.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_FW190D9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SHOP_FW190D9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_FW190D9.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_FW190D9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_FW190D9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_FW190D9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_FW190D9.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_FW190D9.Name = "Button_SHOP_FW190D9"
        Me.Button_SHOP_FW190D9.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_FW190D9.TabIndex = 1219
        Me.Button_SHOP_FW190D9.TabStop = False
        Me.Button_SHOP_FW190D9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_FW190D9, "Module ED E-Shop Page")
        Me.Button_SHOP_FW190D9.UseVisualStyleBackColor = False
        '
        'Button_STEAM_FW190D9
        '
        Me.Button_STEAM_FW190D9.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_FW190D9.BackgroundImage = CType(resources.GetObject("Button_STEAM_FW190D9.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_FW190D9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_STEAM_FW190D9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_FW190D9.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FW190D9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_FW190D9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FW190D9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_FW190D9.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_FW190D9.Name = "Button_STEAM_FW190D9"
        Me.Button_STEAM_FW190D9.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_FW190D9.TabIndex = 1261
        Me.Button_STEAM_FW190D9.TabStop = False
        Me.Button_STEAM_FW190D9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FW190D9, "Module Steam Shop Page")
        Me.Button_STEAM_FW190D9.UseVisualStyleBackColor = False
        '
        'Button_FW190D9
        '
        Me.Button_FW190D9.BackColor = System.Drawing.SystemColors.Control
        Me.Button_FW190D9.BackgroundImage = My.Resources.Resources.MODULE_FW190D9
        Me.Button_FW190D9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_FW190D9.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
