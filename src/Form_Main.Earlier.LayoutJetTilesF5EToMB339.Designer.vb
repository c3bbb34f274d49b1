Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        '
        'Button_INSTALL_F5E
        '
        Me.Button_INSTALL_F5E.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_F5E, "Install Module")
        Me.Button_INSTALL_F5E.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_F5E
        '
        Me.Button_UNINSTALL_F5E.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_F5E.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_F5E.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_F5E.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_F5E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_F5E.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_F5E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_F5E.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_F5E.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_F5E.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_F5E.Name = "Button_UNINSTALL_F5E"
        Me.Button_UNINSTALL_F5E.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_F5E.TabIndex = 1293
        Me.Button_UNINSTALL_F5E.TabStop = False
        Me.Button_UNINSTALL_F5E.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_F5E, "Uninstall Module")
        Me.Button_UNINSTALL_F5E.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_F5E
        '
        Me.Button_MANUAL_F5E.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_F5E.BackgroundImage = CType(resources.GetObject("Button_MANUAL_F5E.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_F5E.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_F5E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_F5E.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_F5E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_F5E.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_F5E.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_F5E.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_F5E.Name = "Button_MANUAL_F5E"
        Me.Button_MANUAL_F5E.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_F5E.TabIndex = 1294
        Me.Button_MANUAL_F5E.TabStop = False
        Me.Button_MANUAL_F5E.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_F5E, "Module Manuals")
        Me.Button_MANUAL_F5E.UseVisualStyleBackColor = False
        '
        'Button_SHOP_F5E
        '
        Me.Button_SHOP_F5E.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_F5E.BackgroundImage = CType(resources.GetObject("Button_SHOP_F5E.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_F5E.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_F5E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_F5E.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_F5E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_F5E.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_F5E.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_F5E.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_F5E.Name = "Button_SHOP_F5E"
        Me.Button_SHOP_F5E.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_F5E.TabIndex = 1295
        Me.Button_SHOP_F5E.TabStop = False
        Me.Button_SHOP_F5E.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_F5E, "Module ED E-Shop Page")
        Me.Button_SHOP_F5E.UseVisualStyleBackColor = False
        '
        'Button_STEAM_F5E
        '
        Me.Button_STEAM_F5E.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_F5E.BackgroundImage = CType(resources.GetObject("Button_STEAM_F5E.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_F5E.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_F5E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_F5E.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F5E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_F5E.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F5E.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_F5E.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_F5E.Name = "Button_STEAM_F5E"
        Me.Button_STEAM_F5E.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_F5E.TabIndex = 1401
        Me.Button_STEAM_F5E.TabStop = False
        Me.Button_STEAM_F5E.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F5E, "Module Steam Shop Page")
        Me.Button_STEAM_F5E.UseVisualStyleBackColor = False
        '
        'Button_F5E3
        '
        Me.Button_F5E3.BackColor = System.Drawing.SystemColors.Control
        Me.Button_F5E3.BackgroundImage = My.Resources.Resources.MODULE_F5E3_DCS
        Me.Button_F5E3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_F5E3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_F5E3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_F5E3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_F5E3.ForeColor = System.Drawing.Color.Black
        Me.Button_F5E3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_F5E3.Location = New System.Drawing.Point(4, 4)
        Me.Button_F5E3.Name = "Button_F5E3"
        Me.Button_F5E3.Size = New System.Drawing.Size(190, 282)
        Me.Button_F5E3.TabIndex = 1513
        Me.Button_F5E3.TabStop = False
        Me.Button_F5E3.Tag = "MODULE"
        Me.Button_F5E3.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_F5E3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_F5E3, "DCS: F-5E-3 Tiger II")
        Me.Button_F5E3.UseVisualStyleBackColor = False
        '
        'Panel_F86F
        '
        Me.Panel_F86F.Controls.Add(Me.MetroSetCheckBox_F86F)
        Me.Panel_F86F.Controls.Add(Me.Button_INSTALL_F86F)
        Me.Panel_F86F.Controls.Add(Me.Button_UNINSTALL_F86F)
        Me.Panel_F86F.Controls.Add(Me.Button_MANUAL_F86F)
        Me.Panel_F86F.Controls.Add(Me.Button_SHOP_F86F)
        Me.Panel_F86F.Controls.Add(Me.Button_STEAM_F86F)
        Me.Panel_F86F.Controls.Add(Me.Button_F86F)
        Me.Panel_F86F.Location = New System.Drawing.Point(3, 587)
        Me.Panel_F86F.Name = "Panel_F86F"
        Me.Panel_F86F.Size = New System.Drawing.Size(195, 286)
        Me.Panel_F86F.TabIndex = 1543
        Me.Panel_F86F.Tag = "DCS, Belsimtek, Fighter, PostWar, MAC"
        '
        'MetroSetCheckBox_F86F
        '
        Me.MetroSetCheckBox_F86F.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_F86F.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_F86F.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_F86F.Checked = False
        Me.MetroSetCheckBox_F86F.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_F86F.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_F86F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_F86F.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_F86F.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_F86F.IsDerivedStyle = True
        Me.MetroSetCheckBox_F86F.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_F86F.Name = "MetroSetCheckBox_F86F"
        Me.MetroSetCheckBox_F86F.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_F86F.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_F86F.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_F86F.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_F86F.TabIndex = 1275
        Me.MetroSetCheckBox_F86F.TabStop = False
        Me.MetroSetCheckBox_F86F.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_F86F.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_F86F, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_F86F
        '
        Me.Button_INSTALL_F86F.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_F86F.BackgroundImage = CType(resources.GetObject("Button_INSTALL_F86F.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_F86F.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_F86F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_F86F.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_F86F.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_F86F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_F86F.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_F86F.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_F86F.Name = "Button_INSTALL_F86F"
        Me.Button_INSTALL_F86F.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_F86F.TabIndex = 1296
        Me.Button_INSTALL_F86F.TabStop = False
        Me.Button_INSTALL_F86F.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_F86F, "Install Module")
        Me.Button_INSTALL_F86F.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_F86F
        '
        Me.Button_UNINSTALL_F86F.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_F86F.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_F86F.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_F86F.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_F86F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_F86F.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_F86F.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_F86F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_F86F.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_F86F.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_F86F.Name = "Button_UNINSTALL_F86F"
        Me.Button_UNINSTALL_F86F.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_F86F.TabIndex = 1297
        Me.Button_UNINSTALL_F86F.TabStop = False
        Me.Button_UNINSTALL_F86F.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_F86F, "Uninstall Module")
        Me.Button_UNINSTALL_F86F.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_F86F
        '
        Me.Button_MANUAL_F86F.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_F86F.BackgroundImage = CType(resources.GetObject("Button_MANUAL_F86F.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_F86F.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_F86F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_F86F.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_F86F.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_F86F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_F86F.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_F86F.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_F86F.Name = "Button_MANUAL_F86F"
        Me.Button_MANUAL_F86F.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_F86F.TabIndex = 1298
        Me.Button_MANUAL_F86F.TabStop = False
        Me.Button_MANUAL_F86F.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_F86F, "Module Manuals")
        Me.Button_MANUAL_F86F.UseVisualStyleBackColor = False
        '
        'Button_SHOP_F86F
        '
        Me.Button_SHOP_F86F.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_F86F.BackgroundImage = CType(resources.GetObject("Button_SHOP_F86F.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_F86F.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_F86F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_F86F.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_F86F.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_F86F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_F86F.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_F86F.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_F86F.Name = "Button_SHOP_F86F"
        Me.Button_SHOP_F86F.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_F86F.TabIndex = 1299
        Me.Button_SHOP_F86F.TabStop = False
        Me.Button_SHOP_F86F.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_F86F, "Module ED E-Shop Page")
        Me.Button_SHOP_F86F.UseVisualStyleBackColor = False
        '
        'Button_STEAM_F86F
        '
        Me.Button_STEAM_F86F.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_F86F.BackgroundImage = CType(resources.GetObject("Button_STEAM_F86F.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_F86F.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_F86F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_F86F.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F86F.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_F86F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F86F.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_F86F.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_F86F.Name = "Button_STEAM_F86F"
        Me.Button_STEAM_F86F.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_F86F.TabIndex = 1402
        Me.Button_STEAM_F86F.TabStop = False
        Me.Button_STEAM_F86F.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F86F, "Module Steam Shop Page")
        Me.Button_STEAM_F86F.UseVisualStyleBackColor = False
        '
        'Button_F86F
        '
        Me.Button_F86F.BackColor = System.Drawing.SystemColors.Control
        Me.Button_F86F.BackgroundImage = My.Resources.Resources.MODULE_F86F_DCS
        Me.Button_F86F.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_F86F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_F86F.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_F86F.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_F86F.ForeColor = System.Drawing.Color.Black
        Me.Button_F86F.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_F86F.Location = New System.Drawing.Point(4, 4)
        Me.Button_F86F.Name = "Button_F86F"
        Me.Button_F86F.Size = New System.Drawing.Size(190, 282)
        Me.Button_F86F.TabIndex = 1514
        Me.Button_F86F.TabStop = False
        Me.Button_F86F.Tag = "MODULE"
        Me.Button_F86F.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_F86F.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_F86F, "DCS: F-86F-30 Sabre")
        Me.Button_F86F.UseVisualStyleBackColor = False
        '
        'Panel_FC3
        '
        Me.Panel_FC3.Controls.Add(Me.Button_INSTALL_FC3)
        Me.Panel_FC3.Controls.Add(Me.Button_UNINSTALL_FC3)
        Me.Panel_FC3.Controls.Add(Me.Button_MANUAL_FC3)
        Me.Panel_FC3.Controls.Add(Me.Button_SHOP_FC3)
        Me.Panel_FC3.Controls.Add(Me.MetroSetCheckBox_FC3)
        Me.Panel_FC3.Controls.Add(Me.Button_STEAM_FCMAC)
        Me.Panel_FC3.Controls.Add(Me.Button_FC3)
        Me.Panel_FC3.Location = New System.Drawing.Point(204, 587)
        Me.Panel_FC3.Name = "Panel_FC3"
        Me.Panel_FC3.Size = New System.Drawing.Size(195, 286)
        Me.Panel_FC3.TabIndex = 1542
        Me.Panel_FC3.Tag = "FC3, Eagle Dynamics, Fighter, PostWar, MAC"
        '
        'Button_INSTALL_FC3
        '
        Me.Button_INSTALL_FC3.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_FC3.BackgroundImage = CType(resources.GetObject("Button_INSTALL_FC3.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_FC3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_FC3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_FC3.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_FC3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_FC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_FC3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_FC3.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_FC3.Name = "Button_INSTALL_FC3"
        Me.Button_INSTALL_FC3.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_FC3.TabIndex = 1312
        Me.Button_INSTALL_FC3.TabStop = False
        Me.Button_INSTALL_FC3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_FC3, "Install Module")
        Me.Button_INSTALL_FC3.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_FC3
        '
        Me.Button_UNINSTALL_FC3.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_FC3.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_FC3.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_FC3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_FC3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_FC3.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_FC3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_FC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_FC3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_FC3.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_FC3.Name = "Button_UNINSTALL_FC3"
        Me.Button_UNINSTALL_FC3.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_FC3.TabIndex = 1313
        Me.Button_UNINSTALL_FC3.TabStop = False
        Me.Button_UNINSTALL_FC3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_FC3, "Uninstall Module")
        Me.Button_UNINSTALL_FC3.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_FC3
        '
        Me.Button_MANUAL_FC3.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_FC3.BackgroundImage = CType(resources.GetObject("Button_MANUAL_FC3.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_FC3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_FC3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_FC3.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_FC3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_FC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_FC3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_FC3.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_FC3.Name = "Button_MANUAL_FC3"
        Me.Button_MANUAL_FC3.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_FC3.TabIndex = 1314
        Me.Button_MANUAL_FC3.TabStop = False
        Me.Button_MANUAL_FC3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_FC3, "Module Manuals")
        Me.Button_MANUAL_FC3.UseVisualStyleBackColor = False
        '
        'Button_SHOP_FC3
        '
        Me.Button_SHOP_FC3.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_FC3.BackgroundImage = CType(resources.GetObject("Button_SHOP_FC3.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_FC3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_FC3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_FC3.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_FC3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_FC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_FC3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_FC3.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_FC3.Name = "Button_SHOP_FC3"
        Me.Button_SHOP_FC3.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_FC3.TabIndex = 1315
        Me.Button_SHOP_FC3.TabStop = False
        Me.Button_SHOP_FC3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_FC3, "Module ED E-Shop Page")
        Me.Button_SHOP_FC3.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_FC3
        '
        Me.MetroSetCheckBox_FC3.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_FC3.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_FC3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_FC3.Checked = False
        Me.MetroSetCheckBox_FC3.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_FC3.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_FC3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_FC3.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_FC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_FC3.IsDerivedStyle = True
        Me.MetroSetCheckBox_FC3.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_FC3.Name = "MetroSetCheckBox_FC3"
        Me.MetroSetCheckBox_FC3.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_FC3.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_FC3.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_FC3.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_FC3.TabIndex = 1301
        Me.MetroSetCheckBox_FC3.TabStop = False
        Me.MetroSetCheckBox_FC3.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_FC3.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_FC3, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_FCMAC
        '
        Me.Button_STEAM_FCMAC.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_FCMAC.BackgroundImage = CType(resources.GetObject("Button_STEAM_FCMAC.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_FCMAC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_FCMAC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_FCMAC.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FCMAC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_FCMAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FCMAC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_FCMAC.Location = New System.Drawing.Point(123, 266)
        Me.Button_STEAM_FCMAC.Name = "Button_STEAM_FCMAC"
        Me.Button_STEAM_FCMAC.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_FCMAC.TabIndex = 1403
        Me.Button_STEAM_FCMAC.TabStop = False
        Me.Button_STEAM_FCMAC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FCMAC, "Module Steam Shop Page")
        Me.Button_STEAM_FCMAC.UseVisualStyleBackColor = False
        '
        'Button_FC3
        '
        Me.Button_FC3.BackColor = System.Drawing.SystemColors.Control
        Me.Button_FC3.BackgroundImage = My.Resources.Resources.MODULE_FC3
        Me.Button_FC3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_FC3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_FC3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_FC3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_FC3.ForeColor = System.Drawing.Color.Black
        Me.Button_FC3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_FC3.Location = New System.Drawing.Point(4, 4)
        Me.Button_FC3.Name = "Button_FC3"
        Me.Button_FC3.Size = New System.Drawing.Size(190, 282)
        Me.Button_FC3.TabIndex = 1515
        Me.Button_FC3.TabStop = False
        Me.Button_FC3.Tag = "MODULE"
        Me.Button_FC3.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_FC3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_FC3, resources.GetString("Button_FC3.ToolTip"))
        Me.Button_FC3.UseVisualStyleBackColor = False
        '
        'Panel_JF17
        '
        Me.Panel_JF17.Controls.Add(Me.MetroSetCheckBox_JF17)
        Me.Panel_JF17.Controls.Add(Me.Button_INSTALL_JF17)
        Me.Panel_JF17.Controls.Add(Me.Button_UNINSTALL_JF17)
        Me.Panel_JF17.Controls.Add(Me.Button_MANUAL_JF17)
        Me.Panel_JF17.Controls.Add(Me.Button_SHOP_JF17)
        Me.Panel_JF17.Controls.Add(Me.Button_STEAM_JF17)
        Me.Panel_JF17.Controls.Add(Me.Button_JF17)
        Me.Panel_JF17.Location = New System.Drawing.Point(405, 587)
        Me.Panel_JF17.Name = "Panel_JF17"
        Me.Panel_JF17.Size = New System.Drawing.Size(195, 286)
        Me.Panel_JF17.TabIndex = 1541
        Me.Panel_JF17.Tag = "DCS, Deka, Multi, Digital"
        '
        'MetroSetCheckBox_JF17
        '
        Me.MetroSetCheckBox_JF17.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_JF17.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_JF17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_JF17.Checked = False
        Me.MetroSetCheckBox_JF17.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_JF17.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_JF17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_JF17.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_JF17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_JF17.IsDerivedStyle = True
        Me.MetroSetCheckBox_JF17.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_JF17.Name = "MetroSetCheckBox_JF17"
        Me.MetroSetCheckBox_JF17.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_JF17.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_JF17.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_JF17.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_JF17.TabIndex = 1307
        Me.MetroSetCheckBox_JF17.TabStop = False
        Me.MetroSetCheckBox_JF17.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_JF17.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_JF17, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_JF17
        '
        Me.Button_INSTALL_JF17.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_JF17.BackgroundImage = CType(resources.GetObject("Button_INSTALL_JF17.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_JF17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_JF17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_JF17.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_JF17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_JF17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_JF17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_JF17.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_JF17.Name = "Button_INSTALL_JF17"
        Me.Button_INSTALL_JF17.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_JF17.TabIndex = 1316
        Me.Button_INSTALL_JF17.TabStop = False
        Me.Button_INSTALL_JF17.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_JF17, "Install Module")
        Me.Button_INSTALL_JF17.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_JF17
        '
        Me.Button_UNINSTALL_JF17.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_JF17.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_JF17.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_JF17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_JF17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_JF17.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_JF17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_JF17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_JF17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_JF17.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_JF17.Name = "Button_UNINSTALL_JF17"
        Me.Button_UNINSTALL_JF17.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_JF17.TabIndex = 1317
        Me.Button_UNINSTALL_JF17.TabStop = False
        Me.Button_UNINSTALL_JF17.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_JF17, "Uninstall Module")
        Me.Button_UNINSTALL_JF17.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_JF17
        '
        Me.Button_MANUAL_JF17.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_JF17.BackgroundImage = CType(resources.GetObject("Button_MANUAL_JF17.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_JF17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_JF17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_JF17.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_JF17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_JF17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_JF17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_JF17.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_JF17.Name = "Button_MANUAL_JF17"
        Me.Button_MANUAL_JF17.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_JF17.TabIndex = 1318
        Me.Button_MANUAL_JF17.TabStop = False
        Me.Button_MANUAL_JF17.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_JF17, "Module Manuals")
        Me.Button_MANUAL_JF17.UseVisualStyleBackColor = False
        '
        'Button_SHOP_JF17
        '
        Me.Button_SHOP_JF17.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_JF17.BackgroundImage = CType(resources.GetObject("Button_SHOP_JF17.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_JF17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_JF17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_JF17.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_JF17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_JF17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_JF17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_JF17.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_JF17.Name = "Button_SHOP_JF17"
        Me.Button_SHOP_JF17.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_JF17.TabIndex = 1319
        Me.Button_SHOP_JF17.TabStop = False
        Me.Button_SHOP_JF17.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_JF17, "Module ED E-Shop Page")
        Me.Button_SHOP_JF17.UseVisualStyleBackColor = False
        '
        'Button_STEAM_JF17
        '
        Me.Button_STEAM_JF17.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_JF17.BackgroundImage = CType(resources.GetObject("Button_STEAM_JF17.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_JF17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_JF17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_JF17.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_JF17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_JF17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_JF17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_JF17.Location = New System.Drawing.Point(123, 266)
        Me.Button_STEAM_JF17.Name = "Button_STEAM_JF17"
        Me.Button_STEAM_JF17.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_JF17.TabIndex = 1404
        Me.Button_STEAM_JF17.TabStop = False
        Me.Button_STEAM_JF17.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_JF17, "Module Steam Shop Page")
        Me.Button_STEAM_JF17.UseVisualStyleBackColor = False
        '
        'Button_JF17
        '
        Me.Button_JF17.BackColor = System.Drawing.SystemColors.Control
        Me.Button_JF17.BackgroundImage = My.Resources.Resources.MODULE_JF17
        Me.Button_JF17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_JF17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_JF17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_JF17.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Button_JF17.ForeColor = System.Drawing.Color.Black
        Me.Button_JF17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_JF17.Location = New System.Drawing.Point(4, 4)
        Me.Button_JF17.Name = "Button_JF17"
        Me.Button_JF17.Size = New System.Drawing.Size(190, 282)
        Me.Button_JF17.TabIndex = 1516
        Me.Button_JF17.TabStop = False
        Me.Button_JF17.Tag = "MODULE"
        Me.Button_JF17.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_JF17.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_JF17, "DCS: JF-17 Thunder")
        Me.Button_JF17.UseVisualStyleBackColor = False
        '
        'Panel_L39CZA
        '
        Me.Panel_L39CZA.Controls.Add(Me.MetroSetCheckBox_L39)
        Me.Panel_L39CZA.Controls.Add(Me.Button_INSTALL_L39)
        Me.Panel_L39CZA.Controls.Add(Me.Button_UNINSTALL_L39)
        Me.Panel_L39CZA.Controls.Add(Me.Button_MANUAL_L39)
        Me.Panel_L39CZA.Controls.Add(Me.Button_SHOP_L39)
        Me.Panel_L39CZA.Controls.Add(Me.Button_STEAM_L39)
        Me.Panel_L39CZA.Controls.Add(Me.Button_L39CZA)
        Me.Panel_L39CZA.Location = New System.Drawing.Point(606, 587)
        Me.Panel_L39CZA.Name = "Panel_L39CZA"
        Me.Panel_L39CZA.Size = New System.Drawing.Size(195, 286)
        Me.Panel_L39CZA.TabIndex = 1540
        Me.Panel_L39CZA.Tag = "DCS, Eagle Dynamics, LT-ATK, PostWar, MAC"
        '
        'MetroSetCheckBox_L39
        '
        Me.MetroSetCheckBox_L39.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_L39.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_L39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_L39.Checked = False
        Me.MetroSetCheckBox_L39.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_L39.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_L39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_L39.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_L39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_L39.IsDerivedStyle = True
        Me.MetroSetCheckBox_L39.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_L39.Name = "MetroSetCheckBox_L39"
        Me.MetroSetCheckBox_L39.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_L39.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_L39.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_L39.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_L39.TabIndex = 1308
        Me.MetroSetCheckBox_L39.TabStop = False
        Me.MetroSetCheckBox_L39.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_L39.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_L39, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_L39
        '
        Me.Button_INSTALL_L39.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_L39.BackgroundImage = CType(resources.GetObject("Button_INSTALL_L39.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_L39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_L39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_L39.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_L39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_L39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_L39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_L39.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_L39.Name = "Button_INSTALL_L39"
        Me.Button_INSTALL_L39.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_L39.TabIndex = 1320
        Me.Button_INSTALL_L39.TabStop = False
        Me.Button_INSTALL_L39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_L39, "Install Module")
        Me.Button_INSTALL_L39.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_L39
        '
        Me.Button_UNINSTALL_L39.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_L39.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_L39.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_L39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_L39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_L39.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_L39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_L39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_L39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_L39.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_L39.Name = "Button_UNINSTALL_L39"
        Me.Button_UNINSTALL_L39.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_L39.TabIndex = 1321
        Me.Button_UNINSTALL_L39.TabStop = False
        Me.Button_UNINSTALL_L39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_L39, "Uninstall Module")
        Me.Button_UNINSTALL_L39.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_L39
        '
        Me.Button_MANUAL_L39.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_L39.BackgroundImage = CType(resources.GetObject("Button_MANUAL_L39.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_L39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_L39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_L39.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_L39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_L39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_L39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_L39.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_L39.Name = "Button_MANUAL_L39"
        Me.Button_MANUAL_L39.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_L39.TabIndex = 1322
        Me.Button_MANUAL_L39.TabStop = False
        Me.Button_MANUAL_L39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_L39, "Module Manuals")
        Me.Button_MANUAL_L39.UseVisualStyleBackColor = False
        '
        'Button_SHOP_L39
        '
        Me.Button_SHOP_L39.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_L39.BackgroundImage = CType(resources.GetObject("Button_SHOP_L39.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_L39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_L39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_L39.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_L39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_L39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_L39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_L39.Location = New System.Drawing.Point(100, 266)
        Me.Button_SHOP_L39.Name = "Button_SHOP_L39"
        Me.Button_SHOP_L39.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_L39.TabIndex = 1323
        Me.Button_SHOP_L39.TabStop = False
        Me.Button_SHOP_L39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_L39, "Module ED E-Shop Page")
        Me.Button_SHOP_L39.UseVisualStyleBackColor = False
        '
        'Button_STEAM_L39
        '
        Me.Button_STEAM_L39.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_L39.BackgroundImage = CType(resources.GetObject("Button_STEAM_L39.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_L39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_L39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_L39.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_L39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_L39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_L39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_L39.Location = New System.Drawing.Point(123, 266)
        Me.Button_STEAM_L39.Name = "Button_STEAM_L39"
        Me.Button_STEAM_L39.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_L39.TabIndex = 1405
        Me.Button_STEAM_L39.TabStop = False
        Me.Button_STEAM_L39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_L39, "Module Steam Shop Page")
        Me.Button_STEAM_L39.UseVisualStyleBackColor = False
        '
        'Button_L39CZA
        '
        Me.Button_L39CZA.BackColor = System.Drawing.SystemColors.Control
        Me.Button_L39CZA.BackgroundImage = My.Resources.Resources.MODULE_L39ZA_DCS
        Me.Button_L39CZA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_L39CZA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_L39CZA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_L39CZA.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_L39CZA.ForeColor = System.Drawing.Color.Black
        Me.Button_L39CZA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_L39CZA.Location = New System.Drawing.Point(4, 4)
        Me.Button_L39CZA.Name = "Button_L39CZA"
        Me.Button_L39CZA.Size = New System.Drawing.Size(190, 282)
        Me.Button_L39CZA.TabIndex = 1517
        Me.Button_L39CZA.TabStop = False
        Me.Button_L39CZA.Tag = "MODULE"
        Me.Button_L39CZA.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_L39CZA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_L39CZA, "DCS: L-39C Albatros" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: L-39ZA Albatros")
        Me.Button_L39CZA.UseVisualStyleBackColor = False
        '
        'Panel_MB339
        '
        Me.Panel_MB339.Controls.Add(Me.MetroSetCheckBox_MB339APAN)
        Me.Panel_MB339.Controls.Add(Me.Button_INSTALL_MB339APAN)
        Me.Panel_MB339.Controls.Add(Me.Button_UNINSTALL_MB339APAN)
        Me.Panel_MB339.Controls.Add(Me.Button_MANUAL_MB339APAN)
        Me.Panel_MB339.Controls.Add(Me.Button_SHOP_MB339APAN)
        Me.Panel_MB339.Controls.Add(Me.Button_STEAM_MB339)
        Me.Panel_MB339.Controls.Add(Me.Button_MB339APAN)
        Me.Panel_MB339.Location = New System.Drawing.Point(807, 587)
        Me.Panel_MB339.Name = "Panel_MB339"
        Me.Panel_MB339.Size = New System.Drawing.Size(195, 286)
        Me.Panel_MB339.TabIndex = 1539
        Me.Panel_MB339.Tag = "DCS, IndiaFoxtEcho, LT-ATK, PostWar"
        '
        'MetroSetCheckBox_MB339APAN
        '
        Me.MetroSetCheckBox_MB339APAN.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_MB339APAN.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_MB339APAN.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_MB339APAN.Checked = False
        Me.MetroSetCheckBox_MB339APAN.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_MB339APAN.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_MB339APAN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_MB339APAN.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_MB339APAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_MB339APAN.IsDerivedStyle = True
        Me.MetroSetCheckBox_MB339APAN.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_MB339APAN.Name = "MetroSetCheckBox_MB339APAN"
        Me.MetroSetCheckBox_MB339APAN.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_MB339APAN.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_MB339APAN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_MB339APAN.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_MB339APAN.TabIndex = 1379
        Me.MetroSetCheckBox_MB339APAN.TabStop = False
        Me.MetroSetCheckBox_MB339APAN.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_MB339APAN.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_MB339APAN, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_MB339APAN
        '
        Me.Button_INSTALL_MB339APAN.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_MB339APAN.BackgroundImage = CType(resources.GetObject("Button_INSTALL_MB339APAN.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_MB339APAN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_MB339APAN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_MB339APAN.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_MB339APAN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_MB339APAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_MB339APAN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_MB339APAN.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_MB339APAN.Name = "Button_INSTALL_MB339APAN"
        Me.Button_INSTALL_MB339APAN.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_MB339APAN.TabIndex = 1380
        Me.Button_INSTALL_MB339APAN.TabStop = False
        Me.Button_INSTALL_MB339APAN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_MB339APAN, "Install Module")
        Me.Button_INSTALL_MB339APAN.UseVisualStyleBackColor = False
    End Sub

End Class
