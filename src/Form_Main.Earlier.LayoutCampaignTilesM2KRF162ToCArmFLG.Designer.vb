Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart26()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Button_UNINSTALL_CPN_L39Z_KUR.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_L39Z_KUR.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_L39Z_KUR.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_L39Z_KUR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_L39Z_KUR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_L39Z_KUR.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_L39Z_KUR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_L39Z_KUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_L39Z_KUR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_L39Z_KUR.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_L39Z_KUR.Name = "Button_UNINSTALL_CPN_L39Z_KUR"
        Me.Button_UNINSTALL_CPN_L39Z_KUR.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_L39Z_KUR.TabIndex = 1379
        Me.Button_UNINSTALL_CPN_L39Z_KUR.TabStop = False
        Me.Button_UNINSTALL_CPN_L39Z_KUR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_L39Z_KUR, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_L39Z_KUR.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_L39Z_KUR
        '
        Me.Button_MANUAL_CPN_L39Z_KUR.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_L39Z_KUR.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_L39Z_KUR.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_L39Z_KUR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_L39Z_KUR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_L39Z_KUR.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_L39Z_KUR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_L39Z_KUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_L39Z_KUR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_L39Z_KUR.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_L39Z_KUR.Name = "Button_MANUAL_CPN_L39Z_KUR"
        Me.Button_MANUAL_CPN_L39Z_KUR.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_L39Z_KUR.TabIndex = 1380
        Me.Button_MANUAL_CPN_L39Z_KUR.TabStop = False
        Me.Button_MANUAL_CPN_L39Z_KUR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_L39Z_KUR, "Module Manuals")
        Me.Button_MANUAL_CPN_L39Z_KUR.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_L39Z_KUR
        '
        Me.Button_SHOP_CPN_L39Z_KUR.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_L39Z_KUR.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_L39Z_KUR.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_L39Z_KUR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_L39Z_KUR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_L39Z_KUR.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_L39Z_KUR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_L39Z_KUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_L39Z_KUR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_L39Z_KUR.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_L39Z_KUR.Name = "Button_SHOP_CPN_L39Z_KUR"
        Me.Button_SHOP_CPN_L39Z_KUR.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_L39Z_KUR.TabIndex = 1381
        Me.Button_SHOP_CPN_L39Z_KUR.TabStop = False
        Me.Button_SHOP_CPN_L39Z_KUR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_L39Z_KUR, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_L39Z_KUR.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_L39Z_KUR
        '
        Me.MetroSetCheckBox_CPN_L39Z_KUR.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_L39Z_KUR.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_L39Z_KUR.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_L39Z_KUR.Checked = False
        Me.MetroSetCheckBox_CPN_L39Z_KUR.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_L39Z_KUR.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_L39Z_KUR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_L39Z_KUR.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_L39Z_KUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_L39Z_KUR.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_L39Z_KUR.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_L39Z_KUR.Name = "MetroSetCheckBox_CPN_L39Z_KUR"
        Me.MetroSetCheckBox_CPN_L39Z_KUR.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_L39Z_KUR.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_L39Z_KUR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_L39Z_KUR.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_L39Z_KUR.TabIndex = 1377
        Me.MetroSetCheckBox_CPN_L39Z_KUR.TabStop = False
        Me.MetroSetCheckBox_CPN_L39Z_KUR.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_L39Z_KUR.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_L39Z_KUR, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_L39_KUR
        '
        Me.Button_STEAM_L39_KUR.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_L39_KUR.BackgroundImage = CType(resources.GetObject("Button_STEAM_L39_KUR.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_L39_KUR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_L39_KUR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_L39_KUR.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_L39_KUR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_L39_KUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_L39_KUR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_L39_KUR.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_L39_KUR.Name = "Button_STEAM_L39_KUR"
        Me.Button_STEAM_L39_KUR.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_L39_KUR.TabIndex = 1626
        Me.Button_STEAM_L39_KUR.TabStop = False
        Me.Button_STEAM_L39_KUR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_L39_KUR, "Module Steam Shop Page")
        Me.Button_STEAM_L39_KUR.UseVisualStyleBackColor = False
        '
        'Button_CPN_L39Z_KUR
        '
        Me.Button_CPN_L39Z_KUR.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_L39Z_KUR.BackgroundImage = My.Resources.Resources.MODULE_CPN_L39Z_KUR
        Me.Button_CPN_L39Z_KUR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_L39Z_KUR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_L39Z_KUR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_L39Z_KUR.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_L39Z_KUR.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_L39Z_KUR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_L39Z_KUR.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_L39Z_KUR.Name = "Button_CPN_L39Z_KUR"
        Me.Button_CPN_L39Z_KUR.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_L39Z_KUR.TabIndex = 1716
        Me.Button_CPN_L39Z_KUR.TabStop = False
        Me.Button_CPN_L39Z_KUR.Tag = "MODULE"
        Me.Button_CPN_L39Z_KUR.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_L39Z_KUR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_L39Z_KUR, "DCS: Kursant (L-39ZA) Campaign")
        Me.Button_CPN_L39Z_KUR.UseVisualStyleBackColor = False
        '
        'Panel_CPN_M2K_RF162
        '
        Me.Panel_CPN_M2K_RF162.Controls.Add(Me.Button_INSTALL_CPN_M2KC_RF162)
        Me.Panel_CPN_M2K_RF162.Controls.Add(Me.Button_UNINSTALL_CPN_M2KC_RF162)
        Me.Panel_CPN_M2K_RF162.Controls.Add(Me.Button_MANUAL_CPN_M2KC_RF162)
        Me.Panel_CPN_M2K_RF162.Controls.Add(Me.Button_SHOP_CPN_M2KC_RF162)
        Me.Panel_CPN_M2K_RF162.Controls.Add(Me.MetroSetCheckBox_CPN_M2KC_RF162)
        Me.Panel_CPN_M2K_RF162.Controls.Add(Me.Button_STEAM_M2K_RF162)
        Me.Panel_CPN_M2K_RF162.Controls.Add(Me.Button_CPN_M2KC_RF162)
        Me.Panel_CPN_M2K_RF162.Location = New System.Drawing.Point(1008, 879)
        Me.Panel_CPN_M2K_RF162.Name = "Panel_CPN_M2K_RF162"
        Me.Panel_CPN_M2K_RF162.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_M2K_RF162.TabIndex = 1780
        Me.Panel_CPN_M2K_RF162.Tag = "DCS, M2KC, NTTR, BalticDragon, Digital"
        '
        'Button_INSTALL_CPN_M2KC_RF162
        '
        Me.Button_INSTALL_CPN_M2KC_RF162.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_M2KC_RF162.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_M2KC_RF162.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_M2KC_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_M2KC_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_M2KC_RF162.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_M2KC_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_M2KC_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_M2KC_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_M2KC_RF162.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_M2KC_RF162.Name = "Button_INSTALL_CPN_M2KC_RF162"
        Me.Button_INSTALL_CPN_M2KC_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_M2KC_RF162.TabIndex = 1384
        Me.Button_INSTALL_CPN_M2KC_RF162.TabStop = False
        Me.Button_INSTALL_CPN_M2KC_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_M2KC_RF162, "Install Module")
        Me.Button_INSTALL_CPN_M2KC_RF162.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_M2KC_RF162
        '
        Me.Button_UNINSTALL_CPN_M2KC_RF162.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_M2KC_RF162.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_M2KC_RF162.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_M2KC_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_M2KC_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_M2KC_RF162.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_M2KC_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_M2KC_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_M2KC_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_M2KC_RF162.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_M2KC_RF162.Name = "Button_UNINSTALL_CPN_M2KC_RF162"
        Me.Button_UNINSTALL_CPN_M2KC_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_M2KC_RF162.TabIndex = 1385
        Me.Button_UNINSTALL_CPN_M2KC_RF162.TabStop = False
        Me.Button_UNINSTALL_CPN_M2KC_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_M2KC_RF162, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_M2KC_RF162.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_M2KC_RF162
        '
        Me.Button_MANUAL_CPN_M2KC_RF162.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_M2KC_RF162.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_M2KC_RF162.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_M2KC_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_M2KC_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_M2KC_RF162.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_M2KC_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_M2KC_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_M2KC_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_M2KC_RF162.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_M2KC_RF162.Name = "Button_MANUAL_CPN_M2KC_RF162"
        Me.Button_MANUAL_CPN_M2KC_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_M2KC_RF162.TabIndex = 1386
        Me.Button_MANUAL_CPN_M2KC_RF162.TabStop = False
        Me.Button_MANUAL_CPN_M2KC_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_M2KC_RF162, "Module Manuals")
        Me.Button_MANUAL_CPN_M2KC_RF162.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_M2KC_RF162
        '
        Me.Button_SHOP_CPN_M2KC_RF162.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_M2KC_RF162.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_M2KC_RF162.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_M2KC_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_M2KC_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_M2KC_RF162.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_M2KC_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_M2KC_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_M2KC_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_M2KC_RF162.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_M2KC_RF162.Name = "Button_SHOP_CPN_M2KC_RF162"
        Me.Button_SHOP_CPN_M2KC_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_M2KC_RF162.TabIndex = 1387
        Me.Button_SHOP_CPN_M2KC_RF162.TabStop = False
        Me.Button_SHOP_CPN_M2KC_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_M2KC_RF162, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_M2KC_RF162.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_M2KC_RF162
        '
        Me.MetroSetCheckBox_CPN_M2KC_RF162.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_M2KC_RF162.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_M2KC_RF162.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_M2KC_RF162.Checked = False
        Me.MetroSetCheckBox_CPN_M2KC_RF162.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_M2KC_RF162.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_M2KC_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_M2KC_RF162.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_M2KC_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_M2KC_RF162.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_M2KC_RF162.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_M2KC_RF162.Name = "MetroSetCheckBox_CPN_M2KC_RF162"
        Me.MetroSetCheckBox_CPN_M2KC_RF162.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_M2KC_RF162.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_M2KC_RF162.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_M2KC_RF162.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_M2KC_RF162.TabIndex = 1383
        Me.MetroSetCheckBox_CPN_M2KC_RF162.TabStop = False
        Me.MetroSetCheckBox_CPN_M2KC_RF162.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_M2KC_RF162.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_M2KC_RF162, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_M2K_RF162
        '
        Me.Button_STEAM_M2K_RF162.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_M2K_RF162.BackgroundImage = CType(resources.GetObject("Button_STEAM_M2K_RF162.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_M2K_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_M2K_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_M2K_RF162.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_M2K_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_M2K_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_M2K_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_M2K_RF162.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_M2K_RF162.Name = "Button_STEAM_M2K_RF162"
        Me.Button_STEAM_M2K_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_M2K_RF162.TabIndex = 1627
        Me.Button_STEAM_M2K_RF162.TabStop = False
        Me.Button_STEAM_M2K_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_M2K_RF162, "Module Steam Shop Page")
        Me.Button_STEAM_M2K_RF162.UseVisualStyleBackColor = False
        '
        'Button_CPN_M2KC_RF162
        '
        Me.Button_CPN_M2KC_RF162.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_M2KC_RF162.BackgroundImage = My.Resources.Resources.MODULE_CPN_M2KC_RF162
        Me.Button_CPN_M2KC_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_M2KC_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_M2KC_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_M2KC_RF162.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_M2KC_RF162.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_M2KC_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_M2KC_RF162.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_M2KC_RF162.Name = "Button_CPN_M2KC_RF162"
        Me.Button_CPN_M2KC_RF162.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_M2KC_RF162.TabIndex = 1717
        Me.Button_CPN_M2KC_RF162.TabStop = False
        Me.Button_CPN_M2KC_RF162.Tag = "MODULE"
        Me.Button_CPN_M2KC_RF162.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_M2KC_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_M2KC_RF162, "DCS: Red Flag 16-2 (Mirage 2000C) Campaign")
        Me.Button_CPN_M2KC_RF162.UseVisualStyleBackColor = False
        '
        'Panel_CPN_MULTI_MOTH
        '
        Me.Panel_CPN_MULTI_MOTH.Controls.Add(Me.Button_INSTALL_CPN_DUAL_MOH)
        Me.Panel_CPN_MULTI_MOTH.Controls.Add(Me.Button_UNINSTALL_CPN_DUAL_MOH)
        Me.Panel_CPN_MULTI_MOTH.Controls.Add(Me.Button_MANUAL_CPN_DUAL_MOH)
        Me.Panel_CPN_MULTI_MOTH.Controls.Add(Me.Button_SHOP_CPN_DUAL_MOH)
        Me.Panel_CPN_MULTI_MOTH.Controls.Add(Me.MetroSetCheckBox_CPN_DUAL_MOH)
        Me.Panel_CPN_MULTI_MOTH.Controls.Add(Me.Button_STEAM_DUAL_MOTH)
        Me.Panel_CPN_MULTI_MOTH.Controls.Add(Me.Button_CPN_DUAL_MOH)
        Me.Panel_CPN_MULTI_MOTH.Location = New System.Drawing.Point(3, 1171)
        Me.Panel_CPN_MULTI_MOTH.Name = "Panel_CPN_MULTI_MOTH"
        Me.Panel_CPN_MULTI_MOTH.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_MULTI_MOTH.TabIndex = 1779
        Me.Panel_CPN_MULTI_MOTH.Tag = "DCS, MULTI02, CAUCASUS, StoneSky, Digital"
        '
        'Button_INSTALL_CPN_DUAL_MOH
        '
        Me.Button_INSTALL_CPN_DUAL_MOH.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_DUAL_MOH.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_DUAL_MOH.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_DUAL_MOH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_DUAL_MOH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_DUAL_MOH.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_DUAL_MOH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_DUAL_MOH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_DUAL_MOH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_DUAL_MOH.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_DUAL_MOH.Name = "Button_INSTALL_CPN_DUAL_MOH"
        Me.Button_INSTALL_CPN_DUAL_MOH.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_DUAL_MOH.TabIndex = 1390
        Me.Button_INSTALL_CPN_DUAL_MOH.TabStop = False
        Me.Button_INSTALL_CPN_DUAL_MOH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_DUAL_MOH, "Install Module")
        Me.Button_INSTALL_CPN_DUAL_MOH.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_DUAL_MOH
        '
        Me.Button_UNINSTALL_CPN_DUAL_MOH.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_DUAL_MOH.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_DUAL_MOH.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_DUAL_MOH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_DUAL_MOH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_DUAL_MOH.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_DUAL_MOH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_DUAL_MOH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_DUAL_MOH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_DUAL_MOH.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_DUAL_MOH.Name = "Button_UNINSTALL_CPN_DUAL_MOH"
        Me.Button_UNINSTALL_CPN_DUAL_MOH.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_DUAL_MOH.TabIndex = 1391
        Me.Button_UNINSTALL_CPN_DUAL_MOH.TabStop = False
        Me.Button_UNINSTALL_CPN_DUAL_MOH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_DUAL_MOH, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_DUAL_MOH.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_DUAL_MOH
        '
        Me.Button_MANUAL_CPN_DUAL_MOH.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_DUAL_MOH.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_DUAL_MOH.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_DUAL_MOH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_DUAL_MOH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_DUAL_MOH.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_DUAL_MOH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_DUAL_MOH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_DUAL_MOH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_DUAL_MOH.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_DUAL_MOH.Name = "Button_MANUAL_CPN_DUAL_MOH"
        Me.Button_MANUAL_CPN_DUAL_MOH.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_DUAL_MOH.TabIndex = 1392
        Me.Button_MANUAL_CPN_DUAL_MOH.TabStop = False
        Me.Button_MANUAL_CPN_DUAL_MOH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_DUAL_MOH, "Module Manuals")
        Me.Button_MANUAL_CPN_DUAL_MOH.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_DUAL_MOH
        '
        Me.Button_SHOP_CPN_DUAL_MOH.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_DUAL_MOH.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_DUAL_MOH.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_DUAL_MOH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_DUAL_MOH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_DUAL_MOH.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_DUAL_MOH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_DUAL_MOH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_DUAL_MOH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_DUAL_MOH.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_DUAL_MOH.Name = "Button_SHOP_CPN_DUAL_MOH"
        Me.Button_SHOP_CPN_DUAL_MOH.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_DUAL_MOH.TabIndex = 1393
        Me.Button_SHOP_CPN_DUAL_MOH.TabStop = False
        Me.Button_SHOP_CPN_DUAL_MOH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_DUAL_MOH, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_DUAL_MOH.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_DUAL_MOH
        '
        Me.MetroSetCheckBox_CPN_DUAL_MOH.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_DUAL_MOH.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_DUAL_MOH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_DUAL_MOH.Checked = False
        Me.MetroSetCheckBox_CPN_DUAL_MOH.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_DUAL_MOH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_DUAL_MOH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_DUAL_MOH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_DUAL_MOH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_DUAL_MOH.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_DUAL_MOH.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_DUAL_MOH.Name = "MetroSetCheckBox_CPN_DUAL_MOH"
        Me.MetroSetCheckBox_CPN_DUAL_MOH.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_DUAL_MOH.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_DUAL_MOH.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_DUAL_MOH.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_DUAL_MOH.TabIndex = 1389
        Me.MetroSetCheckBox_CPN_DUAL_MOH.TabStop = False
        Me.MetroSetCheckBox_CPN_DUAL_MOH.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_DUAL_MOH.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_DUAL_MOH, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_DUAL_MOTH
        '
        Me.Button_STEAM_DUAL_MOTH.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_DUAL_MOTH.BackgroundImage = CType(resources.GetObject("Button_STEAM_DUAL_MOTH.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_DUAL_MOTH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_DUAL_MOTH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_DUAL_MOTH.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_DUAL_MOTH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_DUAL_MOTH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_DUAL_MOTH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_DUAL_MOTH.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_DUAL_MOTH.Name = "Button_STEAM_DUAL_MOTH"
        Me.Button_STEAM_DUAL_MOTH.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_DUAL_MOTH.TabIndex = 1628
        Me.Button_STEAM_DUAL_MOTH.TabStop = False
        Me.Button_STEAM_DUAL_MOTH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_DUAL_MOTH, "Module Steam Shop Page")
        Me.Button_STEAM_DUAL_MOTH.UseVisualStyleBackColor = False
        '
        'Button_CPN_DUAL_MOH
        '
        Me.Button_CPN_DUAL_MOH.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_DUAL_MOH.BackgroundImage = My.Resources.Resources.MODULE_CPN_DUAL_MOH
        Me.Button_CPN_DUAL_MOH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_DUAL_MOH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_DUAL_MOH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_DUAL_MOH.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_DUAL_MOH.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_DUAL_MOH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_DUAL_MOH.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_DUAL_MOH.Name = "Button_CPN_DUAL_MOH"
        Me.Button_CPN_DUAL_MOH.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_DUAL_MOH.TabIndex = 1742
        Me.Button_CPN_DUAL_MOH.TabStop = False
        Me.Button_CPN_DUAL_MOH.Tag = "MODULE"
        Me.Button_CPN_DUAL_MOH.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_DUAL_MOH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_DUAL_MOH, "DCS: Memory of the Hero (MI-8MTV2 or KA-50) Campaign")
        Me.Button_CPN_DUAL_MOH.UseVisualStyleBackColor = False
        '
        'Panel_CPN_SPIT_TBS
        '
        Me.Panel_CPN_SPIT_TBS.Controls.Add(Me.Button_INSTALL_CPN_SPIT_TBS)
        Me.Panel_CPN_SPIT_TBS.Controls.Add(Me.Button_UNINSTALL_CPN_SPIT_TBS)
        Me.Panel_CPN_SPIT_TBS.Controls.Add(Me.Button_MANUAL_CPN_SPIT_TBS)
        Me.Panel_CPN_SPIT_TBS.Controls.Add(Me.Button_SHOP_CPN_SPIT_TBS)
        Me.Panel_CPN_SPIT_TBS.Controls.Add(Me.MetroSetCheckBox_CPN_SPIT_TBS)
        Me.Panel_CPN_SPIT_TBS.Controls.Add(Me.Button_STEAM_SPIT_TBS)
        Me.Panel_CPN_SPIT_TBS.Controls.Add(Me.Button_CPN_SPIT_TBS)
        Me.Panel_CPN_SPIT_TBS.Location = New System.Drawing.Point(204, 1171)
        Me.Panel_CPN_SPIT_TBS.Name = "Panel_CPN_SPIT_TBS"
        Me.Panel_CPN_SPIT_TBS.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_SPIT_TBS.TabIndex = 1779
        Me.Panel_CPN_SPIT_TBS.Tag = "DCS, SPIT, NORMANDY, Reflected, WW2"
        '
        'Button_INSTALL_CPN_SPIT_TBS
        '
        Me.Button_INSTALL_CPN_SPIT_TBS.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_SPIT_TBS.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_SPIT_TBS.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_SPIT_TBS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_SPIT_TBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_SPIT_TBS.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_SPIT_TBS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_SPIT_TBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_SPIT_TBS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_SPIT_TBS.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_SPIT_TBS.Name = "Button_INSTALL_CPN_SPIT_TBS"
        Me.Button_INSTALL_CPN_SPIT_TBS.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_SPIT_TBS.TabIndex = 1396
        Me.Button_INSTALL_CPN_SPIT_TBS.TabStop = False
        Me.Button_INSTALL_CPN_SPIT_TBS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_SPIT_TBS, "Install Module")
        Me.Button_INSTALL_CPN_SPIT_TBS.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_SPIT_TBS
        '
        Me.Button_UNINSTALL_CPN_SPIT_TBS.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_SPIT_TBS.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_SPIT_TBS.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_SPIT_TBS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_SPIT_TBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_SPIT_TBS.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_SPIT_TBS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_SPIT_TBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_SPIT_TBS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_SPIT_TBS.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_SPIT_TBS.Name = "Button_UNINSTALL_CPN_SPIT_TBS"
        Me.Button_UNINSTALL_CPN_SPIT_TBS.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_SPIT_TBS.TabIndex = 1397
        Me.Button_UNINSTALL_CPN_SPIT_TBS.TabStop = False
        Me.Button_UNINSTALL_CPN_SPIT_TBS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_SPIT_TBS, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_SPIT_TBS.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_SPIT_TBS
        '
        Me.Button_MANUAL_CPN_SPIT_TBS.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_SPIT_TBS.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_SPIT_TBS.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_SPIT_TBS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_SPIT_TBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_SPIT_TBS.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_SPIT_TBS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_SPIT_TBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_SPIT_TBS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_SPIT_TBS.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_SPIT_TBS.Name = "Button_MANUAL_CPN_SPIT_TBS"
        Me.Button_MANUAL_CPN_SPIT_TBS.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_SPIT_TBS.TabIndex = 1398
        Me.Button_MANUAL_CPN_SPIT_TBS.TabStop = False
        Me.Button_MANUAL_CPN_SPIT_TBS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_SPIT_TBS, "Module Manuals")
        Me.Button_MANUAL_CPN_SPIT_TBS.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_SPIT_TBS
        '
        Me.Button_SHOP_CPN_SPIT_TBS.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_SPIT_TBS.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_SPIT_TBS.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_SPIT_TBS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_SPIT_TBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_SPIT_TBS.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_SPIT_TBS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_SPIT_TBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_SPIT_TBS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_SPIT_TBS.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_SPIT_TBS.Name = "Button_SHOP_CPN_SPIT_TBS"
        Me.Button_SHOP_CPN_SPIT_TBS.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_SPIT_TBS.TabIndex = 1399
        Me.Button_SHOP_CPN_SPIT_TBS.TabStop = False
        Me.Button_SHOP_CPN_SPIT_TBS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_SPIT_TBS, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_SPIT_TBS.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_SPIT_TBS
        '
        Me.MetroSetCheckBox_CPN_SPIT_TBS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_SPIT_TBS.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_SPIT_TBS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_SPIT_TBS.Checked = False
        Me.MetroSetCheckBox_CPN_SPIT_TBS.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_SPIT_TBS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_SPIT_TBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_SPIT_TBS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_SPIT_TBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_SPIT_TBS.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_SPIT_TBS.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_SPIT_TBS.Name = "MetroSetCheckBox_CPN_SPIT_TBS"
        Me.MetroSetCheckBox_CPN_SPIT_TBS.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_SPIT_TBS.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_SPIT_TBS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_SPIT_TBS.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_SPIT_TBS.TabIndex = 1395
        Me.MetroSetCheckBox_CPN_SPIT_TBS.TabStop = False
        Me.MetroSetCheckBox_CPN_SPIT_TBS.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_SPIT_TBS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_SPIT_TBS, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_SPIT_TBS
        '
        Me.Button_STEAM_SPIT_TBS.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_SPIT_TBS.BackgroundImage = CType(resources.GetObject("Button_STEAM_SPIT_TBS.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_SPIT_TBS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_SPIT_TBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_SPIT_TBS.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_SPIT_TBS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_SPIT_TBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_SPIT_TBS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_SPIT_TBS.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_SPIT_TBS.Name = "Button_STEAM_SPIT_TBS"
        Me.Button_STEAM_SPIT_TBS.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_SPIT_TBS.TabIndex = 1629
        Me.Button_STEAM_SPIT_TBS.TabStop = False
        Me.Button_STEAM_SPIT_TBS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_SPIT_TBS, "Module Steam Shop Page")
        Me.Button_STEAM_SPIT_TBS.UseVisualStyleBackColor = False
        '
        'Button_CPN_SPIT_TBS
        '
        Me.Button_CPN_SPIT_TBS.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_SPIT_TBS.BackgroundImage = My.Resources.Resources.MODULE_CPN_SPIT_TBS
        Me.Button_CPN_SPIT_TBS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_SPIT_TBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_SPIT_TBS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_SPIT_TBS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_SPIT_TBS.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_SPIT_TBS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_SPIT_TBS.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_SPIT_TBS.Name = "Button_CPN_SPIT_TBS"
        Me.Button_CPN_SPIT_TBS.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_SPIT_TBS.TabIndex = 1743
        Me.Button_CPN_SPIT_TBS.TabStop = False
        Me.Button_CPN_SPIT_TBS.Tag = "MODULE"
        Me.Button_CPN_SPIT_TBS.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_SPIT_TBS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_SPIT_TBS, "DCS: The Big Show (Spitfire LF Mk. IX) Campaign")
        Me.Button_CPN_SPIT_TBS.UseVisualStyleBackColor = False
        '
        'Panel_CPN_CAR_FLG
        '
        Me.Panel_CPN_CAR_FLG.Controls.Add(Me.Button_INSTALL_CPN_CARM_FLG)
        Me.Panel_CPN_CAR_FLG.Controls.Add(Me.Button_UNINSTALL_CPN_CARM_FLG)
        Me.Panel_CPN_CAR_FLG.Controls.Add(Me.Button_MANUAL_CPN_CARM_FLG)
        Me.Panel_CPN_CAR_FLG.Controls.Add(Me.Button_SHOP_CPN_CARM_FLG)
        Me.Panel_CPN_CAR_FLG.Controls.Add(Me.MetroSetCheckBox_CPN_CARM_FLG)
        Me.Panel_CPN_CAR_FLG.Controls.Add(Me.Button_STEAM_CARM_FLG)
        Me.Panel_CPN_CAR_FLG.Controls.Add(Me.Button_CPN_CARM_FLG)
        Me.Panel_CPN_CAR_FLG.Location = New System.Drawing.Point(405, 1171)
        Me.Panel_CPN_CAR_FLG.Name = "Panel_CPN_CAR_FLG"
        Me.Panel_CPN_CAR_FLG.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_CAR_FLG.TabIndex = 1778
        Me.Panel_CPN_CAR_FLG.Tag = "DCS, COMARMS, CAUCASUS, Eagle Dynamics, Digital"
        '
        'Button_INSTALL_CPN_CARM_FLG
        '
        Me.Button_INSTALL_CPN_CARM_FLG.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_CARM_FLG.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_CARM_FLG.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_CARM_FLG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_CARM_FLG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_CARM_FLG.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_CARM_FLG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_CARM_FLG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_CARM_FLG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_CARM_FLG.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_CARM_FLG.Name = "Button_INSTALL_CPN_CARM_FLG"
        Me.Button_INSTALL_CPN_CARM_FLG.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_CARM_FLG.TabIndex = 1402
        Me.Button_INSTALL_CPN_CARM_FLG.TabStop = False
        Me.Button_INSTALL_CPN_CARM_FLG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_CARM_FLG, "Install Module")
        Me.Button_INSTALL_CPN_CARM_FLG.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_CARM_FLG
        '
        Me.Button_UNINSTALL_CPN_CARM_FLG.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_CARM_FLG.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_CARM_FLG.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_CARM_FLG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_CARM_FLG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_CARM_FLG.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_CARM_FLG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_CARM_FLG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_CARM_FLG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_CARM_FLG.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_CARM_FLG.Name = "Button_UNINSTALL_CPN_CARM_FLG"
        Me.Button_UNINSTALL_CPN_CARM_FLG.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_CARM_FLG.TabIndex = 1403
        Me.Button_UNINSTALL_CPN_CARM_FLG.TabStop = False
        Me.Button_UNINSTALL_CPN_CARM_FLG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_CARM_FLG, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_CARM_FLG.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_CARM_FLG
        '
        Me.Button_MANUAL_CPN_CARM_FLG.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_CARM_FLG.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_CARM_FLG.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_CARM_FLG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_CARM_FLG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_CARM_FLG.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_CARM_FLG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_CARM_FLG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_CARM_FLG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_CARM_FLG.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_CARM_FLG.Name = "Button_MANUAL_CPN_CARM_FLG"
        Me.Button_MANUAL_CPN_CARM_FLG.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_CARM_FLG.TabIndex = 1404
        Me.Button_MANUAL_CPN_CARM_FLG.TabStop = False
        Me.Button_MANUAL_CPN_CARM_FLG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_CARM_FLG, "Module Manuals")
        Me.Button_MANUAL_CPN_CARM_FLG.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_CARM_FLG
        '
        Me.Button_SHOP_CPN_CARM_FLG.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_CARM_FLG.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_CARM_FLG.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_CARM_FLG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_CARM_FLG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_CARM_FLG.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_CARM_FLG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_CARM_FLG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_CARM_FLG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_CARM_FLG.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_CARM_FLG.Name = "Button_SHOP_CPN_CARM_FLG"
        Me.Button_SHOP_CPN_CARM_FLG.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_CARM_FLG.TabIndex = 1405
        Me.Button_SHOP_CPN_CARM_FLG.TabStop = False
        Me.Button_SHOP_CPN_CARM_FLG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_CARM_FLG, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_CARM_FLG.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_CARM_FLG
        '
        Me.MetroSetCheckBox_CPN_CARM_FLG.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_CARM_FLG.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_CARM_FLG.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_CARM_FLG.Checked = False
        Me.MetroSetCheckBox_CPN_CARM_FLG.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_CARM_FLG.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_CARM_FLG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_CARM_FLG.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_CARM_FLG.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_CARM_FLG.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_CARM_FLG.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_CARM_FLG.Name = "MetroSetCheckBox_CPN_CARM_FLG"
        Me.MetroSetCheckBox_CPN_CARM_FLG.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_CARM_FLG.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_CARM_FLG.Style = MetroSet_UI.Enums.Style.Light
    End Sub

End Class
