Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart28()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        '
        'Button_INSTALL_CPN_UH1H_WAP
        '
        Me.Button_INSTALL_CPN_UH1H_WAP.TabStop = False
        Me.Button_INSTALL_CPN_UH1H_WAP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_UH1H_WAP, "Install Module")
        Me.Button_INSTALL_CPN_UH1H_WAP.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_UH1H_WAP
        '
        Me.Button_UNINSTALL_CPN_UH1H_WAP.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_UH1H_WAP.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_UH1H_WAP.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_UH1H_WAP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_UH1H_WAP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_UH1H_WAP.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_UH1H_WAP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_UH1H_WAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_UH1H_WAP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_UH1H_WAP.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_UH1H_WAP.Name = "Button_UNINSTALL_CPN_UH1H_WAP"
        Me.Button_UNINSTALL_CPN_UH1H_WAP.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_UH1H_WAP.TabIndex = 1433
        Me.Button_UNINSTALL_CPN_UH1H_WAP.TabStop = False
        Me.Button_UNINSTALL_CPN_UH1H_WAP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_UH1H_WAP, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_UH1H_WAP.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_UH1H_WAP
        '
        Me.Button_MANUAL_CPN_UH1H_WAP.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_UH1H_WAP.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_UH1H_WAP.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_UH1H_WAP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_UH1H_WAP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_UH1H_WAP.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_UH1H_WAP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_UH1H_WAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_UH1H_WAP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_UH1H_WAP.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_UH1H_WAP.Name = "Button_MANUAL_CPN_UH1H_WAP"
        Me.Button_MANUAL_CPN_UH1H_WAP.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_UH1H_WAP.TabIndex = 1434
        Me.Button_MANUAL_CPN_UH1H_WAP.TabStop = False
        Me.Button_MANUAL_CPN_UH1H_WAP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_UH1H_WAP, "Module Manuals")
        Me.Button_MANUAL_CPN_UH1H_WAP.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_UH1H_WAP
        '
        Me.Button_SHOP_CPN_UH1H_WAP.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_UH1H_WAP.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_UH1H_WAP.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_UH1H_WAP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_UH1H_WAP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_UH1H_WAP.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_UH1H_WAP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_UH1H_WAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_UH1H_WAP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_UH1H_WAP.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_UH1H_WAP.Name = "Button_SHOP_CPN_UH1H_WAP"
        Me.Button_SHOP_CPN_UH1H_WAP.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_UH1H_WAP.TabIndex = 1435
        Me.Button_SHOP_CPN_UH1H_WAP.TabStop = False
        Me.Button_SHOP_CPN_UH1H_WAP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_UH1H_WAP, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_UH1H_WAP.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_UH1H_WAP
        '
        Me.MetroSetCheckBox_CPN_UH1H_WAP.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_UH1H_WAP.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_UH1H_WAP.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_UH1H_WAP.Checked = False
        Me.MetroSetCheckBox_CPN_UH1H_WAP.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_UH1H_WAP.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_UH1H_WAP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_UH1H_WAP.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_UH1H_WAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_UH1H_WAP.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_UH1H_WAP.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_UH1H_WAP.Name = "MetroSetCheckBox_CPN_UH1H_WAP"
        Me.MetroSetCheckBox_CPN_UH1H_WAP.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_UH1H_WAP.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_UH1H_WAP.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_UH1H_WAP.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_UH1H_WAP.TabIndex = 1431
        Me.MetroSetCheckBox_CPN_UH1H_WAP.TabStop = False
        Me.MetroSetCheckBox_CPN_UH1H_WAP.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_UH1H_WAP.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_UH1H_WAP, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_UH1H_WAP
        '
        Me.Button_STEAM_UH1H_WAP.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_UH1H_WAP.BackgroundImage = CType(resources.GetObject("Button_STEAM_UH1H_WAP.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_UH1H_WAP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_UH1H_WAP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_UH1H_WAP.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_UH1H_WAP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_UH1H_WAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_UH1H_WAP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_UH1H_WAP.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_UH1H_WAP.Name = "Button_STEAM_UH1H_WAP"
        Me.Button_STEAM_UH1H_WAP.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_UH1H_WAP.TabIndex = 1635
        Me.Button_STEAM_UH1H_WAP.TabStop = False
        Me.Button_STEAM_UH1H_WAP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_UH1H_WAP, "Module Steam Shop Page")
        Me.Button_STEAM_UH1H_WAP.UseVisualStyleBackColor = False
        '
        'Button_CPN_UH1H_WAP
        '
        Me.Button_CPN_UH1H_WAP.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_UH1H_WAP.BackgroundImage = My.Resources.Resources.MODULE_CPN_UH1H_WAC
        Me.Button_CPN_UH1H_WAP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_UH1H_WAP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_UH1H_WAP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_UH1H_WAP.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_UH1H_WAP.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_UH1H_WAP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_UH1H_WAP.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_UH1H_WAP.Name = "Button_CPN_UH1H_WAP"
        Me.Button_CPN_UH1H_WAP.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_UH1H_WAP.TabIndex = 1739
        Me.Button_CPN_UH1H_WAP.TabStop = False
        Me.Button_CPN_UH1H_WAP.Tag = "MODULE"
        Me.Button_CPN_UH1H_WAP.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_UH1H_WAP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_UH1H_WAP, "DCS: Worlds Apart (UH-1H) Campaign")
        Me.Button_CPN_UH1H_WAP.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F86F_HOY
        '
        Me.Panel_CPN_F86F_HOY.Controls.Add(Me.Button_INSTALL_CPN_F86F_HOY)
        Me.Panel_CPN_F86F_HOY.Controls.Add(Me.Button_UNINSTALL_CPN_F86F_HOY)
        Me.Panel_CPN_F86F_HOY.Controls.Add(Me.Button_MANUAL_CPN_F86F_HOY)
        Me.Panel_CPN_F86F_HOY.Controls.Add(Me.Button_SHOP_CPN_F86F_HOY)
        Me.Panel_CPN_F86F_HOY.Controls.Add(Me.MetroSetCheckBox_CPN_F86F_HOY)
        Me.Panel_CPN_F86F_HOY.Controls.Add(Me.Button_STEAM_F86_HOY)
        Me.Panel_CPN_F86F_HOY.Controls.Add(Me.Button_CPN_F86F_HOY)
        Me.Panel_CPN_F86F_HOY.Location = New System.Drawing.Point(405, 1463)
        Me.Panel_CPN_F86F_HOY.Name = "Panel_CPN_F86F_HOY"
        Me.Panel_CPN_F86F_HOY.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F86F_HOY.TabIndex = 1775
        Me.Panel_CPN_F86F_HOY.Tag = "DCS, F86F, CAUCASUS, Reflected, PostWar"
        '
        'Button_INSTALL_CPN_F86F_HOY
        '
        Me.Button_INSTALL_CPN_F86F_HOY.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F86F_HOY.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F86F_HOY.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F86F_HOY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F86F_HOY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F86F_HOY.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F86F_HOY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F86F_HOY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F86F_HOY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F86F_HOY.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F86F_HOY.Name = "Button_INSTALL_CPN_F86F_HOY"
        Me.Button_INSTALL_CPN_F86F_HOY.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F86F_HOY.TabIndex = 1438
        Me.Button_INSTALL_CPN_F86F_HOY.TabStop = False
        Me.Button_INSTALL_CPN_F86F_HOY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F86F_HOY, "Install Module")
        Me.Button_INSTALL_CPN_F86F_HOY.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F86F_HOY
        '
        Me.Button_UNINSTALL_CPN_F86F_HOY.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F86F_HOY.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F86F_HOY.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F86F_HOY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F86F_HOY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F86F_HOY.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F86F_HOY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F86F_HOY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F86F_HOY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F86F_HOY.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F86F_HOY.Name = "Button_UNINSTALL_CPN_F86F_HOY"
        Me.Button_UNINSTALL_CPN_F86F_HOY.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F86F_HOY.TabIndex = 1439
        Me.Button_UNINSTALL_CPN_F86F_HOY.TabStop = False
        Me.Button_UNINSTALL_CPN_F86F_HOY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F86F_HOY, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F86F_HOY.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F86F_HOY
        '
        Me.Button_MANUAL_CPN_F86F_HOY.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F86F_HOY.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F86F_HOY.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F86F_HOY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F86F_HOY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F86F_HOY.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F86F_HOY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F86F_HOY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F86F_HOY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F86F_HOY.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F86F_HOY.Name = "Button_MANUAL_CPN_F86F_HOY"
        Me.Button_MANUAL_CPN_F86F_HOY.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F86F_HOY.TabIndex = 1440
        Me.Button_MANUAL_CPN_F86F_HOY.TabStop = False
        Me.Button_MANUAL_CPN_F86F_HOY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F86F_HOY, "Module Manuals")
        Me.Button_MANUAL_CPN_F86F_HOY.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F86F_HOY
        '
        Me.Button_SHOP_CPN_F86F_HOY.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F86F_HOY.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F86F_HOY.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F86F_HOY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F86F_HOY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F86F_HOY.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F86F_HOY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F86F_HOY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F86F_HOY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F86F_HOY.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F86F_HOY.Name = "Button_SHOP_CPN_F86F_HOY"
        Me.Button_SHOP_CPN_F86F_HOY.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F86F_HOY.TabIndex = 1441
        Me.Button_SHOP_CPN_F86F_HOY.TabStop = False
        Me.Button_SHOP_CPN_F86F_HOY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F86F_HOY, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F86F_HOY.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F86F_HOY
        '
        Me.MetroSetCheckBox_CPN_F86F_HOY.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F86F_HOY.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F86F_HOY.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F86F_HOY.Checked = False
        Me.MetroSetCheckBox_CPN_F86F_HOY.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F86F_HOY.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F86F_HOY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F86F_HOY.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F86F_HOY.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F86F_HOY.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F86F_HOY.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F86F_HOY.Name = "MetroSetCheckBox_CPN_F86F_HOY"
        Me.MetroSetCheckBox_CPN_F86F_HOY.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F86F_HOY.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F86F_HOY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F86F_HOY.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F86F_HOY.TabIndex = 1437
        Me.MetroSetCheckBox_CPN_F86F_HOY.TabStop = False
        Me.MetroSetCheckBox_CPN_F86F_HOY.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F86F_HOY.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F86F_HOY, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_F86_HOY
        '
        Me.Button_STEAM_F86_HOY.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_F86_HOY.BackgroundImage = CType(resources.GetObject("Button_STEAM_F86_HOY.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_F86_HOY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_F86_HOY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_F86_HOY.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F86_HOY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_F86_HOY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F86_HOY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_F86_HOY.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_F86_HOY.Name = "Button_STEAM_F86_HOY"
        Me.Button_STEAM_F86_HOY.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_F86_HOY.TabIndex = 1636
        Me.Button_STEAM_F86_HOY.TabStop = False
        Me.Button_STEAM_F86_HOY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F86_HOY, "Module Steam Shop Page")
        Me.Button_STEAM_F86_HOY.UseVisualStyleBackColor = False
        '
        'Button_CPN_F86F_HOY
        '
        Me.Button_CPN_F86F_HOY.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F86F_HOY.BackgroundImage = My.Resources.Resources.MODULE_CPN_F86F_HOY
        Me.Button_CPN_F86F_HOY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F86F_HOY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F86F_HOY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F86F_HOY.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F86F_HOY.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F86F_HOY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F86F_HOY.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F86F_HOY.Name = "Button_CPN_F86F_HOY"
        Me.Button_CPN_F86F_HOY.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F86F_HOY.TabIndex = 1736
        Me.Button_CPN_F86F_HOY.TabStop = False
        Me.Button_CPN_F86F_HOY.Tag = "MODULE"
        Me.Button_CPN_F86F_HOY.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F86F_HOY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F86F_HOY, "DCS: Hunters Over The Yalu (F-86F) Campaign")
        Me.Button_CPN_F86F_HOY.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F18_SH2
        '
        Me.Panel_CPN_F18_SH2.Controls.Add(Me.Button_INSTALL_CPN_F18C_SH2)
        Me.Panel_CPN_F18_SH2.Controls.Add(Me.Button_UNINSTALL_CPN_F18C_SH2)
        Me.Panel_CPN_F18_SH2.Controls.Add(Me.Button_MANUAL_CPN_F18C_SH2)
        Me.Panel_CPN_F18_SH2.Controls.Add(Me.Button_SHOP_CPN_F18C_SH2)
        Me.Panel_CPN_F18_SH2.Controls.Add(Me.MetroSetCheckBox_CPN_F18C_SH2)
        Me.Panel_CPN_F18_SH2.Controls.Add(Me.Button_STEAM_FA18_SH2)
        Me.Panel_CPN_F18_SH2.Controls.Add(Me.Button_CPN_F18C_SH2)
        Me.Panel_CPN_F18_SH2.Location = New System.Drawing.Point(606, 1463)
        Me.Panel_CPN_F18_SH2.Name = "Panel_CPN_F18_SH2"
        Me.Panel_CPN_F18_SH2.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F18_SH2.TabIndex = 1775
        Me.Panel_CPN_F18_SH2.Tag = "DCS, F18C, CAUCASUS, Badger633, Digital"
        '
        'Button_INSTALL_CPN_F18C_SH2
        '
        Me.Button_INSTALL_CPN_F18C_SH2.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F18C_SH2.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F18C_SH2.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F18C_SH2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F18C_SH2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F18C_SH2.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F18C_SH2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F18C_SH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F18C_SH2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F18C_SH2.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F18C_SH2.Name = "Button_INSTALL_CPN_F18C_SH2"
        Me.Button_INSTALL_CPN_F18C_SH2.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F18C_SH2.TabIndex = 1444
        Me.Button_INSTALL_CPN_F18C_SH2.TabStop = False
        Me.Button_INSTALL_CPN_F18C_SH2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F18C_SH2, "Install Module")
        Me.Button_INSTALL_CPN_F18C_SH2.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F18C_SH2
        '
        Me.Button_UNINSTALL_CPN_F18C_SH2.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F18C_SH2.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F18C_SH2.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F18C_SH2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F18C_SH2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F18C_SH2.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F18C_SH2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F18C_SH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F18C_SH2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F18C_SH2.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F18C_SH2.Name = "Button_UNINSTALL_CPN_F18C_SH2"
        Me.Button_UNINSTALL_CPN_F18C_SH2.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F18C_SH2.TabIndex = 1445
        Me.Button_UNINSTALL_CPN_F18C_SH2.TabStop = False
        Me.Button_UNINSTALL_CPN_F18C_SH2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F18C_SH2, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F18C_SH2.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F18C_SH2
        '
        Me.Button_MANUAL_CPN_F18C_SH2.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F18C_SH2.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F18C_SH2.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F18C_SH2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F18C_SH2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F18C_SH2.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F18C_SH2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F18C_SH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F18C_SH2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F18C_SH2.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F18C_SH2.Name = "Button_MANUAL_CPN_F18C_SH2"
        Me.Button_MANUAL_CPN_F18C_SH2.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F18C_SH2.TabIndex = 1446
        Me.Button_MANUAL_CPN_F18C_SH2.TabStop = False
        Me.Button_MANUAL_CPN_F18C_SH2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F18C_SH2, "Module Manuals")
        Me.Button_MANUAL_CPN_F18C_SH2.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F18C_SH2
        '
        Me.Button_SHOP_CPN_F18C_SH2.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F18C_SH2.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F18C_SH2.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F18C_SH2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F18C_SH2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F18C_SH2.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F18C_SH2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F18C_SH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F18C_SH2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F18C_SH2.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F18C_SH2.Name = "Button_SHOP_CPN_F18C_SH2"
        Me.Button_SHOP_CPN_F18C_SH2.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F18C_SH2.TabIndex = 1447
        Me.Button_SHOP_CPN_F18C_SH2.TabStop = False
        Me.Button_SHOP_CPN_F18C_SH2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F18C_SH2, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F18C_SH2.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F18C_SH2
        '
        Me.MetroSetCheckBox_CPN_F18C_SH2.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F18C_SH2.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F18C_SH2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_SH2.Checked = False
        Me.MetroSetCheckBox_CPN_F18C_SH2.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_SH2.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F18C_SH2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F18C_SH2.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_SH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F18C_SH2.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F18C_SH2.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F18C_SH2.Name = "MetroSetCheckBox_CPN_F18C_SH2"
        Me.MetroSetCheckBox_CPN_F18C_SH2.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F18C_SH2.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F18C_SH2.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F18C_SH2.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F18C_SH2.TabIndex = 1443
        Me.MetroSetCheckBox_CPN_F18C_SH2.TabStop = False
        Me.MetroSetCheckBox_CPN_F18C_SH2.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F18C_SH2.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F18C_SH2, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_FA18_SH2
        '
        Me.Button_STEAM_FA18_SH2.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_FA18_SH2.BackgroundImage = CType(resources.GetObject("Button_STEAM_FA18_SH2.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_FA18_SH2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_FA18_SH2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_FA18_SH2.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FA18_SH2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_FA18_SH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FA18_SH2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_FA18_SH2.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_FA18_SH2.Name = "Button_STEAM_FA18_SH2"
        Me.Button_STEAM_FA18_SH2.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_FA18_SH2.TabIndex = 1637
        Me.Button_STEAM_FA18_SH2.TabStop = False
        Me.Button_STEAM_FA18_SH2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FA18_SH2, "Module Steam Shop Page")
        Me.Button_STEAM_FA18_SH2.UseVisualStyleBackColor = False
        '
        'Button_CPN_F18C_SH2
        '
        Me.Button_CPN_F18C_SH2.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F18C_SH2.BackgroundImage = My.Resources.Resources.MODULE_CPN_F18C_SH2
        Me.Button_CPN_F18C_SH2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F18C_SH2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F18C_SH2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F18C_SH2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F18C_SH2.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F18C_SH2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F18C_SH2.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F18C_SH2.Name = "Button_CPN_F18C_SH2"
        Me.Button_CPN_F18C_SH2.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F18C_SH2.TabIndex = 1735
        Me.Button_CPN_F18C_SH2.TabStop = False
        Me.Button_CPN_F18C_SH2.Tag = "MODULE"
        Me.Button_CPN_F18C_SH2.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F18C_SH2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F18C_SH2, "DCS: Serpents Head II (F/A-18C) Campaign")
        Me.Button_CPN_F18C_SH2.UseVisualStyleBackColor = False
        '
        'Panel_CPN_MI8_TC
        '
        Me.Panel_CPN_MI8_TC.Controls.Add(Me.Button_INSTALL_CPN_MI8_TC1)
        Me.Panel_CPN_MI8_TC.Controls.Add(Me.Button_UNINSTALL_CPN_MI8_TC1)
        Me.Panel_CPN_MI8_TC.Controls.Add(Me.Button_MANUAL_CPN_MI8_TC1)
        Me.Panel_CPN_MI8_TC.Controls.Add(Me.Button_SHOP_CPN_MI8_TC1)
        Me.Panel_CPN_MI8_TC.Controls.Add(Me.MetroSetCheckBox_CPN_MI8_TC1)
        Me.Panel_CPN_MI8_TC.Controls.Add(Me.Button_STEAM_MI8_TC1)
        Me.Panel_CPN_MI8_TC.Controls.Add(Me.Button_CPN_MI8_TC1)
        Me.Panel_CPN_MI8_TC.Location = New System.Drawing.Point(807, 1463)
        Me.Panel_CPN_MI8_TC.Name = "Panel_CPN_MI8_TC"
        Me.Panel_CPN_MI8_TC.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_MI8_TC.TabIndex = 1774
        Me.Panel_CPN_MI8_TC.Tag = "DCS, MI8MTV2, CAUCASUS, StoneSky, PostWar"
        '
        'Button_INSTALL_CPN_MI8_TC1
        '
        Me.Button_INSTALL_CPN_MI8_TC1.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_MI8_TC1.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_MI8_TC1.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_MI8_TC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_MI8_TC1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_MI8_TC1.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_MI8_TC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_MI8_TC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_MI8_TC1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_MI8_TC1.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_MI8_TC1.Name = "Button_INSTALL_CPN_MI8_TC1"
        Me.Button_INSTALL_CPN_MI8_TC1.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_MI8_TC1.TabIndex = 1450
        Me.Button_INSTALL_CPN_MI8_TC1.TabStop = False
        Me.Button_INSTALL_CPN_MI8_TC1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_MI8_TC1, "Install Module")
        Me.Button_INSTALL_CPN_MI8_TC1.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_MI8_TC1
        '
        Me.Button_UNINSTALL_CPN_MI8_TC1.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_MI8_TC1.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_MI8_TC1.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_MI8_TC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_MI8_TC1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_MI8_TC1.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_MI8_TC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_MI8_TC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_MI8_TC1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_MI8_TC1.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_MI8_TC1.Name = "Button_UNINSTALL_CPN_MI8_TC1"
        Me.Button_UNINSTALL_CPN_MI8_TC1.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_MI8_TC1.TabIndex = 1451
        Me.Button_UNINSTALL_CPN_MI8_TC1.TabStop = False
        Me.Button_UNINSTALL_CPN_MI8_TC1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_MI8_TC1, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_MI8_TC1.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_MI8_TC1
        '
        Me.Button_MANUAL_CPN_MI8_TC1.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_MI8_TC1.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_MI8_TC1.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_MI8_TC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_MI8_TC1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_MI8_TC1.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_MI8_TC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_MI8_TC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_MI8_TC1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_MI8_TC1.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_MI8_TC1.Name = "Button_MANUAL_CPN_MI8_TC1"
        Me.Button_MANUAL_CPN_MI8_TC1.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_MI8_TC1.TabIndex = 1452
        Me.Button_MANUAL_CPN_MI8_TC1.TabStop = False
        Me.Button_MANUAL_CPN_MI8_TC1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_MI8_TC1, "Module Manuals")
        Me.Button_MANUAL_CPN_MI8_TC1.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_MI8_TC1
        '
        Me.Button_SHOP_CPN_MI8_TC1.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_MI8_TC1.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_MI8_TC1.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_MI8_TC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_MI8_TC1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_MI8_TC1.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_MI8_TC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_MI8_TC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_MI8_TC1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_MI8_TC1.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_MI8_TC1.Name = "Button_SHOP_CPN_MI8_TC1"
        Me.Button_SHOP_CPN_MI8_TC1.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_MI8_TC1.TabIndex = 1453
        Me.Button_SHOP_CPN_MI8_TC1.TabStop = False
        Me.Button_SHOP_CPN_MI8_TC1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_MI8_TC1, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_MI8_TC1.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_MI8_TC1
        '
        Me.MetroSetCheckBox_CPN_MI8_TC1.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_MI8_TC1.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_MI8_TC1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MI8_TC1.Checked = False
        Me.MetroSetCheckBox_CPN_MI8_TC1.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MI8_TC1.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_MI8_TC1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_MI8_TC1.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MI8_TC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_MI8_TC1.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_MI8_TC1.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_MI8_TC1.Name = "MetroSetCheckBox_CPN_MI8_TC1"
        Me.MetroSetCheckBox_CPN_MI8_TC1.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_MI8_TC1.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_MI8_TC1.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_MI8_TC1.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_MI8_TC1.TabIndex = 1449
        Me.MetroSetCheckBox_CPN_MI8_TC1.TabStop = False
        Me.MetroSetCheckBox_CPN_MI8_TC1.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_MI8_TC1.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_MI8_TC1, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_MI8_TC1
        '
        Me.Button_STEAM_MI8_TC1.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MI8_TC1.BackgroundImage = CType(resources.GetObject("Button_STEAM_MI8_TC1.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MI8_TC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_MI8_TC1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MI8_TC1.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MI8_TC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MI8_TC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MI8_TC1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MI8_TC1.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_MI8_TC1.Name = "Button_STEAM_MI8_TC1"
        Me.Button_STEAM_MI8_TC1.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MI8_TC1.TabIndex = 1638
        Me.Button_STEAM_MI8_TC1.TabStop = False
        Me.Button_STEAM_MI8_TC1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MI8_TC1, "Module Steam Shop Page")
        Me.Button_STEAM_MI8_TC1.UseVisualStyleBackColor = False
        '
        'Button_CPN_MI8_TC1
        '
        Me.Button_CPN_MI8_TC1.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_MI8_TC1.BackgroundImage = My.Resources.Resources.MODULE_CPN_MI8M_TC1
        Me.Button_CPN_MI8_TC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_MI8_TC1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_MI8_TC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_MI8_TC1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_MI8_TC1.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_MI8_TC1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_MI8_TC1.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_MI8_TC1.Name = "Button_CPN_MI8_TC1"
        Me.Button_CPN_MI8_TC1.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_MI8_TC1.TabIndex = 1732
        Me.Button_CPN_MI8_TC1.TabStop = False
        Me.Button_CPN_MI8_TC1.Tag = "MODULE"
        Me.Button_CPN_MI8_TC1.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_MI8_TC1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_MI8_TC1, "DCS: The Crew Part I (MI-8MTV2) Campaign")
        Me.Button_CPN_MI8_TC1.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F18_RO
        '
        Me.Panel_CPN_F18_RO.Controls.Add(Me.Button_INSTALL_CPN_F18C_ROC)
        Me.Panel_CPN_F18_RO.Controls.Add(Me.Button_UNINSTALL_CPN_F18C_ROC)
        Me.Panel_CPN_F18_RO.Controls.Add(Me.Button_MANUAL_CPN_F18C_ROC)
        Me.Panel_CPN_F18_RO.Controls.Add(Me.Button_SHOP_CPN_F18C_ROC)
        Me.Panel_CPN_F18_RO.Controls.Add(Me.MetroSetCheckBox_CPN_F18C_ROC)
        Me.Panel_CPN_F18_RO.Controls.Add(Me.Button_STEAM_FA18_RONE)
        Me.Panel_CPN_F18_RO.Controls.Add(Me.Button_CPN_F18C_ROC)
        Me.Panel_CPN_F18_RO.Location = New System.Drawing.Point(1008, 1463)
        Me.Panel_CPN_F18_RO.Name = "Panel_CPN_F18_RO"
        Me.Panel_CPN_F18_RO.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F18_RO.TabIndex = 1773
        Me.Panel_CPN_F18_RO.Tag = "DCS, F18C, GULF, BalticDragon, Digital"
        '
        'Button_INSTALL_CPN_F18C_ROC
        '
        Me.Button_INSTALL_CPN_F18C_ROC.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F18C_ROC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F18C_ROC.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F18C_ROC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F18C_ROC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F18C_ROC.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F18C_ROC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F18C_ROC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F18C_ROC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F18C_ROC.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F18C_ROC.Name = "Button_INSTALL_CPN_F18C_ROC"
        Me.Button_INSTALL_CPN_F18C_ROC.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F18C_ROC.TabIndex = 1456
        Me.Button_INSTALL_CPN_F18C_ROC.TabStop = False
        Me.Button_INSTALL_CPN_F18C_ROC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F18C_ROC, "Install Module")
        Me.Button_INSTALL_CPN_F18C_ROC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F18C_ROC
        '
        Me.Button_UNINSTALL_CPN_F18C_ROC.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F18C_ROC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F18C_ROC.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F18C_ROC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F18C_ROC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F18C_ROC.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F18C_ROC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F18C_ROC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F18C_ROC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F18C_ROC.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F18C_ROC.Name = "Button_UNINSTALL_CPN_F18C_ROC"
        Me.Button_UNINSTALL_CPN_F18C_ROC.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F18C_ROC.TabIndex = 1457
        Me.Button_UNINSTALL_CPN_F18C_ROC.TabStop = False
        Me.Button_UNINSTALL_CPN_F18C_ROC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F18C_ROC, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F18C_ROC.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F18C_ROC
        '
        Me.Button_MANUAL_CPN_F18C_ROC.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F18C_ROC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F18C_ROC.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F18C_ROC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F18C_ROC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F18C_ROC.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F18C_ROC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F18C_ROC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F18C_ROC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F18C_ROC.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F18C_ROC.Name = "Button_MANUAL_CPN_F18C_ROC"
        Me.Button_MANUAL_CPN_F18C_ROC.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F18C_ROC.TabIndex = 1458
        Me.Button_MANUAL_CPN_F18C_ROC.TabStop = False
        Me.Button_MANUAL_CPN_F18C_ROC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F18C_ROC, "Module Manuals")
        Me.Button_MANUAL_CPN_F18C_ROC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F18C_ROC
        '
        Me.Button_SHOP_CPN_F18C_ROC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F18C_ROC.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F18C_ROC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F18C_ROC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F18C_ROC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F18C_ROC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F18C_ROC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F18C_ROC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F18C_ROC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F18C_ROC.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F18C_ROC.Name = "Button_SHOP_CPN_F18C_ROC"
        Me.Button_SHOP_CPN_F18C_ROC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F18C_ROC.TabIndex = 1459
        Me.Button_SHOP_CPN_F18C_ROC.TabStop = False
        Me.Button_SHOP_CPN_F18C_ROC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F18C_ROC, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F18C_ROC.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F18C_ROC
        '
        Me.MetroSetCheckBox_CPN_F18C_ROC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F18C_ROC.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F18C_ROC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_ROC.Checked = False
        Me.MetroSetCheckBox_CPN_F18C_ROC.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_ROC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F18C_ROC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F18C_ROC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_ROC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F18C_ROC.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F18C_ROC.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F18C_ROC.Name = "MetroSetCheckBox_CPN_F18C_ROC"
        Me.MetroSetCheckBox_CPN_F18C_ROC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F18C_ROC.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F18C_ROC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F18C_ROC.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F18C_ROC.TabIndex = 1455
        Me.MetroSetCheckBox_CPN_F18C_ROC.TabStop = False
    End Sub

End Class
