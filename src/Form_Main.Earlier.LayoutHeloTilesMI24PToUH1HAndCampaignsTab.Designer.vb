Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Button_MANUAL_KA50v3.TabIndex = 1196
        Me.Button_MANUAL_KA50v3.TabStop = False
        Me.Button_MANUAL_KA50v3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_KA50v3, "Module Manuals")
        Me.Button_MANUAL_KA50v3.UseVisualStyleBackColor = False
        '
        'Button_SHOP_KA50v3
        '
        Me.Button_SHOP_KA50v3.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_KA50v3.BackgroundImage = CType(resources.GetObject("Button_SHOP_KA50v3.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_KA50v3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_KA50v3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_KA50v3.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_KA50v3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_KA50v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_KA50v3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_KA50v3.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_KA50v3.Name = "Button_SHOP_KA50v3"
        Me.Button_SHOP_KA50v3.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_KA50v3.TabIndex = 1197
        Me.Button_SHOP_KA50v3.TabStop = False
        Me.Button_SHOP_KA50v3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_KA50v3, "Module ED E-Shop Page")
        Me.Button_SHOP_KA50v3.UseVisualStyleBackColor = False
        '
        'Button_STEAM_KA503
        '
        Me.Button_STEAM_KA503.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_KA503.BackgroundImage = CType(resources.GetObject("Button_STEAM_KA503.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_KA503.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_KA503.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_KA503.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_KA503.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_KA503.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_KA503.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_KA503.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_KA503.Name = "Button_STEAM_KA503"
        Me.Button_STEAM_KA503.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_KA503.TabIndex = 1200
        Me.Button_STEAM_KA503.TabStop = False
        Me.Button_STEAM_KA503.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_KA503, "Module Steam Shop Page")
        Me.Button_STEAM_KA503.UseVisualStyleBackColor = False
        '
        'Button_KA50v3
        '
        Me.Button_KA50v3.BackgroundImage = My.Resources.Resources.MODULE_KA_50v3
        Me.Button_KA50v3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_KA50v3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_KA50v3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_KA50v3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_KA50v3.ForeColor = System.Drawing.Color.Black
        Me.Button_KA50v3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_KA50v3.Location = New System.Drawing.Point(4, 4)
        Me.Button_KA50v3.Name = "Button_KA50v3"
        Me.Button_KA50v3.Size = New System.Drawing.Size(190, 282)
        Me.Button_KA50v3.TabIndex = 1488
        Me.Button_KA50v3.TabStop = False
        Me.Button_KA50v3.Tag = "MODULE"
        Me.Button_KA50v3.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_KA50v3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_KA50v3, "DCS: Ka-50 Hokum A v3.0")
        Me.Button_KA50v3.UseVisualStyleBackColor = True
        '
        'Panel_MI24P
        '
        Me.Panel_MI24P.Controls.Add(Me.MetroSetCheckBox_MI24P)
        Me.Panel_MI24P.Controls.Add(Me.Button_INSTALL_MI24P)
        Me.Panel_MI24P.Controls.Add(Me.Button_UNINSTALL_MI24P)
        Me.Panel_MI24P.Controls.Add(Me.Button_MANUAL_MI24P)
        Me.Panel_MI24P.Controls.Add(Me.Button_STEAM_MI24P)
        Me.Panel_MI24P.Controls.Add(Me.Button_SHOP_MI24P)
        Me.Panel_MI24P.Controls.Add(Me.Button_MI24P)
        Me.Panel_MI24P.Location = New System.Drawing.Point(606, 3)
        Me.Panel_MI24P.Name = "Panel_MI24P"
        Me.Panel_MI24P.Size = New System.Drawing.Size(195, 286)
        Me.Panel_MI24P.TabIndex = 1495
        Me.Panel_MI24P.Tag = "DCS, Eagle Dynamics, Gunship, PostWar"
        '
        'MetroSetCheckBox_MI24P
        '
        Me.MetroSetCheckBox_MI24P.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_MI24P.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_MI24P.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_MI24P.Checked = False
        Me.MetroSetCheckBox_MI24P.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_MI24P.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_MI24P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_MI24P.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_MI24P.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_MI24P.IsDerivedStyle = True
        Me.MetroSetCheckBox_MI24P.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_MI24P.Name = "MetroSetCheckBox_MI24P"
        Me.MetroSetCheckBox_MI24P.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_MI24P.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_MI24P.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_MI24P.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_MI24P.TabIndex = 541
        Me.MetroSetCheckBox_MI24P.TabStop = False
        Me.MetroSetCheckBox_MI24P.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_MI24P.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_MI24P, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_MI24P
        '
        Me.Button_INSTALL_MI24P.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_MI24P.BackgroundImage = CType(resources.GetObject("Button_INSTALL_MI24P.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_MI24P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_MI24P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_MI24P.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_MI24P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_MI24P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_MI24P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_MI24P.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_MI24P.Name = "Button_INSTALL_MI24P"
        Me.Button_INSTALL_MI24P.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_MI24P.TabIndex = 1176
        Me.Button_INSTALL_MI24P.TabStop = False
        Me.Button_INSTALL_MI24P.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_MI24P, "Install Module")
        Me.Button_INSTALL_MI24P.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_MI24P
        '
        Me.Button_UNINSTALL_MI24P.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_MI24P.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_MI24P.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_MI24P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_MI24P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_MI24P.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_MI24P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_MI24P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_MI24P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_MI24P.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_MI24P.Name = "Button_UNINSTALL_MI24P"
        Me.Button_UNINSTALL_MI24P.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_MI24P.TabIndex = 1177
        Me.Button_UNINSTALL_MI24P.TabStop = False
        Me.Button_UNINSTALL_MI24P.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_MI24P, "Uninstall Module")
        Me.Button_UNINSTALL_MI24P.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_MI24P
        '
        Me.Button_MANUAL_MI24P.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_MI24P.BackgroundImage = CType(resources.GetObject("Button_MANUAL_MI24P.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_MI24P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_MI24P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_MI24P.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_MI24P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_MI24P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_MI24P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_MI24P.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_MI24P.Name = "Button_MANUAL_MI24P"
        Me.Button_MANUAL_MI24P.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_MI24P.TabIndex = 1178
        Me.Button_MANUAL_MI24P.TabStop = False
        Me.Button_MANUAL_MI24P.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_MI24P, "Module Manuals")
        Me.Button_MANUAL_MI24P.UseVisualStyleBackColor = False
        '
        'Button_STEAM_MI24P
        '
        Me.Button_STEAM_MI24P.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MI24P.BackgroundImage = CType(resources.GetObject("Button_STEAM_MI24P.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MI24P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_MI24P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MI24P.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MI24P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MI24P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MI24P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MI24P.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_MI24P.Name = "Button_STEAM_MI24P"
        Me.Button_STEAM_MI24P.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MI24P.TabIndex = 1201
        Me.Button_STEAM_MI24P.TabStop = False
        Me.Button_STEAM_MI24P.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MI24P, "Module Steam Shop Page")
        Me.Button_STEAM_MI24P.UseVisualStyleBackColor = False
        '
        'Button_SHOP_MI24P
        '
        Me.Button_SHOP_MI24P.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_MI24P.BackgroundImage = CType(resources.GetObject("Button_SHOP_MI24P.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_MI24P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_MI24P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_MI24P.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_MI24P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_MI24P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_MI24P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_MI24P.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_MI24P.Name = "Button_SHOP_MI24P"
        Me.Button_SHOP_MI24P.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_MI24P.TabIndex = 1179
        Me.Button_SHOP_MI24P.TabStop = False
        Me.Button_SHOP_MI24P.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_MI24P, "Module ED E-Shop Page")
        Me.Button_SHOP_MI24P.UseVisualStyleBackColor = False
        '
        'Button_MI24P
        '
        Me.Button_MI24P.BackgroundImage = My.Resources.Resources.MODULE_MI_24P
        Me.Button_MI24P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MI24P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MI24P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MI24P.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MI24P.ForeColor = System.Drawing.Color.Black
        Me.Button_MI24P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MI24P.Location = New System.Drawing.Point(4, 4)
        Me.Button_MI24P.Name = "Button_MI24P"
        Me.Button_MI24P.Size = New System.Drawing.Size(190, 282)
        Me.Button_MI24P.TabIndex = 1487
        Me.Button_MI24P.TabStop = False
        Me.Button_MI24P.Tag = "MODULE"
        Me.Button_MI24P.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_MI24P.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MI24P, "DCS: Mi-24P Hind")
        Me.Button_MI24P.UseVisualStyleBackColor = True
        '
        'Panel_MI8MTV2
        '
        Me.Panel_MI8MTV2.Controls.Add(Me.MetroSetCheckBox_MI8MTV2)
        Me.Panel_MI8MTV2.Controls.Add(Me.Button_INSTALL_MI8MTV2)
        Me.Panel_MI8MTV2.Controls.Add(Me.Button_UNINSTALL_MI8MTV2)
        Me.Panel_MI8MTV2.Controls.Add(Me.Button_STEAM_MI8MTV2)
        Me.Panel_MI8MTV2.Controls.Add(Me.Button_MANUAL_MI8MTV2)
        Me.Panel_MI8MTV2.Controls.Add(Me.Button_SHOP_MI8MTV2)
        Me.Panel_MI8MTV2.Controls.Add(Me.Button_MI8MTV2)
        Me.Panel_MI8MTV2.Location = New System.Drawing.Point(807, 3)
        Me.Panel_MI8MTV2.Name = "Panel_MI8MTV2"
        Me.Panel_MI8MTV2.Size = New System.Drawing.Size(195, 286)
        Me.Panel_MI8MTV2.TabIndex = 1495
        Me.Panel_MI8MTV2.Tag = "DCS, Belsimtek, Gunship, PostWar"
        '
        'MetroSetCheckBox_MI8MTV2
        '
        Me.MetroSetCheckBox_MI8MTV2.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_MI8MTV2.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_MI8MTV2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_MI8MTV2.Checked = False
        Me.MetroSetCheckBox_MI8MTV2.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_MI8MTV2.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_MI8MTV2.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_MI8MTV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_MI8MTV2.IsDerivedStyle = True
        Me.MetroSetCheckBox_MI8MTV2.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_MI8MTV2.Name = "MetroSetCheckBox_MI8MTV2"
        Me.MetroSetCheckBox_MI8MTV2.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_MI8MTV2.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_MI8MTV2.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_MI8MTV2.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_MI8MTV2.TabIndex = 546
        Me.MetroSetCheckBox_MI8MTV2.TabStop = False
        Me.MetroSetCheckBox_MI8MTV2.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_MI8MTV2.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_MI8MTV2, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_MI8MTV2
        '
        Me.Button_INSTALL_MI8MTV2.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_MI8MTV2.BackgroundImage = CType(resources.GetObject("Button_INSTALL_MI8MTV2.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_MI8MTV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_MI8MTV2.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_MI8MTV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_MI8MTV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_MI8MTV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_MI8MTV2.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_MI8MTV2.Name = "Button_INSTALL_MI8MTV2"
        Me.Button_INSTALL_MI8MTV2.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_MI8MTV2.TabIndex = 1180
        Me.Button_INSTALL_MI8MTV2.TabStop = False
        Me.Button_INSTALL_MI8MTV2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_MI8MTV2, "Install Module")
        Me.Button_INSTALL_MI8MTV2.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_MI8MTV2
        '
        Me.Button_UNINSTALL_MI8MTV2.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_MI8MTV2.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_MI8MTV2.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_MI8MTV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_MI8MTV2.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_MI8MTV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_MI8MTV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_MI8MTV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_MI8MTV2.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_MI8MTV2.Name = "Button_UNINSTALL_MI8MTV2"
        Me.Button_UNINSTALL_MI8MTV2.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_MI8MTV2.TabIndex = 1181
        Me.Button_UNINSTALL_MI8MTV2.TabStop = False
        Me.Button_UNINSTALL_MI8MTV2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_MI8MTV2, "Uninstall Module")
        Me.Button_UNINSTALL_MI8MTV2.UseVisualStyleBackColor = False
        '
        'Button_STEAM_MI8MTV2
        '
        Me.Button_STEAM_MI8MTV2.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MI8MTV2.BackgroundImage = CType(resources.GetObject("Button_STEAM_MI8MTV2.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MI8MTV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MI8MTV2.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MI8MTV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MI8MTV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MI8MTV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MI8MTV2.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_MI8MTV2.Name = "Button_STEAM_MI8MTV2"
        Me.Button_STEAM_MI8MTV2.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MI8MTV2.TabIndex = 1202
        Me.Button_STEAM_MI8MTV2.TabStop = False
        Me.Button_STEAM_MI8MTV2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MI8MTV2, "Module Steam Shop Page")
        Me.Button_STEAM_MI8MTV2.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_MI8MTV2
        '
        Me.Button_MANUAL_MI8MTV2.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_MI8MTV2.BackgroundImage = CType(resources.GetObject("Button_MANUAL_MI8MTV2.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_MI8MTV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_MI8MTV2.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_MI8MTV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_MI8MTV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_MI8MTV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_MI8MTV2.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_MI8MTV2.Name = "Button_MANUAL_MI8MTV2"
        Me.Button_MANUAL_MI8MTV2.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_MI8MTV2.TabIndex = 1182
        Me.Button_MANUAL_MI8MTV2.TabStop = False
        Me.Button_MANUAL_MI8MTV2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_MI8MTV2, "Module Manuals")
        Me.Button_MANUAL_MI8MTV2.UseVisualStyleBackColor = False
        '
        'Button_SHOP_MI8MTV2
        '
        Me.Button_SHOP_MI8MTV2.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_MI8MTV2.BackgroundImage = CType(resources.GetObject("Button_SHOP_MI8MTV2.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_MI8MTV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_MI8MTV2.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_MI8MTV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_MI8MTV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_MI8MTV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_MI8MTV2.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_MI8MTV2.Name = "Button_SHOP_MI8MTV2"
        Me.Button_SHOP_MI8MTV2.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_MI8MTV2.TabIndex = 1183
        Me.Button_SHOP_MI8MTV2.TabStop = False
        Me.Button_SHOP_MI8MTV2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_MI8MTV2, "Module ED E-Shop Page")
        Me.Button_SHOP_MI8MTV2.UseVisualStyleBackColor = False
        '
        'Button_MI8MTV2
        '
        Me.Button_MI8MTV2.BackgroundImage = My.Resources.Resources.MODULE_MI_8MTV2
        Me.Button_MI8MTV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MI8MTV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MI8MTV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MI8MTV2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MI8MTV2.ForeColor = System.Drawing.Color.Black
        Me.Button_MI8MTV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MI8MTV2.Location = New System.Drawing.Point(4, 4)
        Me.Button_MI8MTV2.Name = "Button_MI8MTV2"
        Me.Button_MI8MTV2.Size = New System.Drawing.Size(190, 282)
        Me.Button_MI8MTV2.TabIndex = 1486
        Me.Button_MI8MTV2.TabStop = False
        Me.Button_MI8MTV2.Tag = "MODULE"
        Me.Button_MI8MTV2.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_MI8MTV2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MI8MTV2, "DCS: Mi-8MTV2 Hip")
        Me.Button_MI8MTV2.UseVisualStyleBackColor = True
        '
        'Panel_SA342
        '
        Me.Panel_SA342.Controls.Add(Me.MetroSetCheckBox_SA342)
        Me.Panel_SA342.Controls.Add(Me.Button_STEAM_SA342)
        Me.Panel_SA342.Controls.Add(Me.Button_INSTALL_SA342)
        Me.Panel_SA342.Controls.Add(Me.Button_SHOP_SA342)
        Me.Panel_SA342.Controls.Add(Me.Button_UNINSTALL_SA342)
        Me.Panel_SA342.Controls.Add(Me.Button_MANUAL_SA342)
        Me.Panel_SA342.Controls.Add(Me.Button_SA342)
        Me.Panel_SA342.Location = New System.Drawing.Point(1008, 3)
        Me.Panel_SA342.Name = "Panel_SA342"
        Me.Panel_SA342.Size = New System.Drawing.Size(195, 286)
        Me.Panel_SA342.TabIndex = 1495
        Me.Panel_SA342.Tag = "DCS, Polychop, Scout, PostWar"
        '
        'MetroSetCheckBox_SA342
        '
        Me.MetroSetCheckBox_SA342.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_SA342.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_SA342.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_SA342.Checked = False
        Me.MetroSetCheckBox_SA342.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_SA342.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_SA342.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_SA342.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_SA342.IsDerivedStyle = True
        Me.MetroSetCheckBox_SA342.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_SA342.Name = "MetroSetCheckBox_SA342"
        Me.MetroSetCheckBox_SA342.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_SA342.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_SA342.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_SA342.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_SA342.TabIndex = 551
        Me.MetroSetCheckBox_SA342.TabStop = False
        Me.MetroSetCheckBox_SA342.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_SA342.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_SA342, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_SA342
        '
        Me.Button_STEAM_SA342.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_SA342.BackgroundImage = CType(resources.GetObject("Button_STEAM_SA342.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_SA342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_SA342.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_SA342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_SA342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_SA342.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_SA342.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_SA342.Name = "Button_STEAM_SA342"
        Me.Button_STEAM_SA342.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_SA342.TabIndex = 1203
        Me.Button_STEAM_SA342.TabStop = False
        Me.Button_STEAM_SA342.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_SA342, "Module Steam Shop Page")
        Me.Button_STEAM_SA342.UseVisualStyleBackColor = False
        '
        'Button_INSTALL_SA342
        '
        Me.Button_INSTALL_SA342.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_SA342.BackgroundImage = CType(resources.GetObject("Button_INSTALL_SA342.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_SA342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_SA342.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_SA342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_SA342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_SA342.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_SA342.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_SA342.Name = "Button_INSTALL_SA342"
        Me.Button_INSTALL_SA342.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_SA342.TabIndex = 1184
        Me.Button_INSTALL_SA342.TabStop = False
        Me.Button_INSTALL_SA342.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_SA342, "Install Module")
        Me.Button_INSTALL_SA342.UseVisualStyleBackColor = False
        '
        'Button_SHOP_SA342
        '
        Me.Button_SHOP_SA342.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_SA342.BackgroundImage = CType(resources.GetObject("Button_SHOP_SA342.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_SA342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_SA342.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_SA342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_SA342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_SA342.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_SA342.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_SA342.Name = "Button_SHOP_SA342"
        Me.Button_SHOP_SA342.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_SA342.TabIndex = 1187
        Me.Button_SHOP_SA342.TabStop = False
        Me.Button_SHOP_SA342.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_SA342, "Module ED E-Shop Page")
        Me.Button_SHOP_SA342.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_SA342
        '
        Me.Button_UNINSTALL_SA342.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_SA342.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_SA342.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_SA342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_SA342.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_SA342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_SA342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_SA342.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_SA342.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_SA342.Name = "Button_UNINSTALL_SA342"
        Me.Button_UNINSTALL_SA342.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_SA342.TabIndex = 1185
        Me.Button_UNINSTALL_SA342.TabStop = False
        Me.Button_UNINSTALL_SA342.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_SA342, "Uninstall Module")
        Me.Button_UNINSTALL_SA342.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_SA342
        '
        Me.Button_MANUAL_SA342.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_SA342.BackgroundImage = CType(resources.GetObject("Button_MANUAL_SA342.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_SA342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_SA342.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_SA342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_SA342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_SA342.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_SA342.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_SA342.Name = "Button_MANUAL_SA342"
        Me.Button_MANUAL_SA342.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_SA342.TabIndex = 1186
        Me.Button_MANUAL_SA342.TabStop = False
        Me.Button_MANUAL_SA342.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_SA342, "Module Manuals")
        Me.Button_MANUAL_SA342.UseVisualStyleBackColor = False
        '
        'Button_SA342
        '
        Me.Button_SA342.BackgroundImage = My.Resources.Resources.MODULE_SA_342
        Me.Button_SA342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SA342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SA342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SA342.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SA342.ForeColor = System.Drawing.Color.Black
        Me.Button_SA342.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SA342.Location = New System.Drawing.Point(4, 4)
        Me.Button_SA342.Name = "Button_SA342"
        Me.Button_SA342.Size = New System.Drawing.Size(190, 282)
        Me.Button_SA342.TabIndex = 1485
        Me.Button_SA342.TabStop = False
        Me.Button_SA342.Tag = "MODULE"
        Me.Button_SA342.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_SA342.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SA342, "DCS: SA-342L Gazelle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: SA-342M Gazelle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button_SA342.UseVisualStyleBackColor = True
        '
        'Panel_UH1H
        '
        Me.Panel_UH1H.Controls.Add(Me.Button_STEAM_UH1H)
        Me.Panel_UH1H.Controls.Add(Me.MetroSetCheckBox_UH1H)
        Me.Panel_UH1H.Controls.Add(Me.Button_INSTALL_UH1H)
        Me.Panel_UH1H.Controls.Add(Me.Button_UNINSTALL_UH1H)
        Me.Panel_UH1H.Controls.Add(Me.Button_MANUAL_UH1H)
        Me.Panel_UH1H.Controls.Add(Me.Button_SHOP_UH1H)
        Me.Panel_UH1H.Controls.Add(Me.Button_UH1H)
        Me.Panel_UH1H.Location = New System.Drawing.Point(3, 295)
        Me.Panel_UH1H.Name = "Panel_UH1H"
        Me.Panel_UH1H.Size = New System.Drawing.Size(195, 286)
        Me.Panel_UH1H.TabIndex = 1491
        Me.Panel_UH1H.Tag = "DCS, Belsimtek, Gunship, PostWar"
        '
        'Button_STEAM_UH1H
        '
        Me.Button_STEAM_UH1H.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_UH1H.BackgroundImage = CType(resources.GetObject("Button_STEAM_UH1H.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_UH1H.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_UH1H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_UH1H.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_UH1H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_UH1H.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_UH1H.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_UH1H.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_UH1H.Name = "Button_STEAM_UH1H"
        Me.Button_STEAM_UH1H.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_UH1H.TabIndex = 1204
        Me.Button_STEAM_UH1H.TabStop = False
        Me.Button_STEAM_UH1H.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_UH1H, "Module Steam Shop Page")
        Me.Button_STEAM_UH1H.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_UH1H
        '
        Me.MetroSetCheckBox_UH1H.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_UH1H.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_UH1H.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_UH1H.Checked = False
        Me.MetroSetCheckBox_UH1H.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_UH1H.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_UH1H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_UH1H.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_UH1H.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_UH1H.IsDerivedStyle = True
        Me.MetroSetCheckBox_UH1H.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_UH1H.Name = "MetroSetCheckBox_UH1H"
        Me.MetroSetCheckBox_UH1H.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_UH1H.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_UH1H.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_UH1H.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_UH1H.TabIndex = 556
        Me.MetroSetCheckBox_UH1H.TabStop = False
        Me.MetroSetCheckBox_UH1H.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_UH1H.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_UH1H, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_UH1H
        '
        Me.Button_INSTALL_UH1H.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_UH1H.BackgroundImage = CType(resources.GetObject("Button_INSTALL_UH1H.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_UH1H.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_UH1H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_UH1H.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_UH1H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_UH1H.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_UH1H.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_UH1H.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_UH1H.Name = "Button_INSTALL_UH1H"
        Me.Button_INSTALL_UH1H.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_UH1H.TabIndex = 1188
        Me.Button_INSTALL_UH1H.TabStop = False
        Me.Button_INSTALL_UH1H.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_UH1H, "Install Module")
        Me.Button_INSTALL_UH1H.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_UH1H
        '
        Me.Button_UNINSTALL_UH1H.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_UH1H.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_UH1H.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_UH1H.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_UH1H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_UH1H.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_UH1H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_UH1H.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_UH1H.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_UH1H.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_UH1H.Name = "Button_UNINSTALL_UH1H"
        Me.Button_UNINSTALL_UH1H.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_UH1H.TabIndex = 1189
        Me.Button_UNINSTALL_UH1H.TabStop = False
        Me.Button_UNINSTALL_UH1H.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_UH1H, "Uninstall Module")
        Me.Button_UNINSTALL_UH1H.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_UH1H
        '
        Me.Button_MANUAL_UH1H.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_UH1H.BackgroundImage = CType(resources.GetObject("Button_MANUAL_UH1H.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_UH1H.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_UH1H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_UH1H.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_UH1H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_UH1H.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_UH1H.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_UH1H.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_UH1H.Name = "Button_MANUAL_UH1H"
        Me.Button_MANUAL_UH1H.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_UH1H.TabIndex = 1190
        Me.Button_MANUAL_UH1H.TabStop = False
        Me.Button_MANUAL_UH1H.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_UH1H, "Module Manuals")
        Me.Button_MANUAL_UH1H.UseVisualStyleBackColor = False
        '
        'Button_SHOP_UH1H
        '
        Me.Button_SHOP_UH1H.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_UH1H.BackgroundImage = CType(resources.GetObject("Button_SHOP_UH1H.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_UH1H.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_UH1H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_UH1H.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_UH1H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_UH1H.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_UH1H.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_UH1H.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_UH1H.Name = "Button_SHOP_UH1H"
        Me.Button_SHOP_UH1H.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_UH1H.TabIndex = 1191
        Me.Button_SHOP_UH1H.TabStop = False
        Me.Button_SHOP_UH1H.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_UH1H, "Module ED E-Shop Page")
        Me.Button_SHOP_UH1H.UseVisualStyleBackColor = False
        '
        'Button_UH1H
        '
        Me.Button_UH1H.BackgroundImage = My.Resources.Resources.MODULE_UH_1H
        Me.Button_UH1H.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UH1H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UH1H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UH1H.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UH1H.ForeColor = System.Drawing.Color.Black
        Me.Button_UH1H.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UH1H.Location = New System.Drawing.Point(4, 4)
        Me.Button_UH1H.Name = "Button_UH1H"
        Me.Button_UH1H.Size = New System.Drawing.Size(190, 282)
        Me.Button_UH1H.TabIndex = 1484
        Me.Button_UH1H.TabStop = False
        Me.Button_UH1H.Tag = "MODULE"
        Me.Button_UH1H.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_UH1H.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UH1H, "DCS: UH-1H Huey")
        Me.Button_UH1H.UseVisualStyleBackColor = True
        '
        'TAB_CONTROL_MODULE_CAMPAIGNS
        '
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.AutoScroll = True
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.AutoScrollMinSize = New System.Drawing.Size(0, 3515)
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.Controls.Add(Me.FLOW_PANEL_CAMPAIGNS)
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.Font = Nothing
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.Name = "TAB_CONTROL_MODULE_CAMPAIGNS"
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.TabIndex = 7
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.Text = "Campaigns"
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.ToolTipText = Nothing
        '
        'FLOW_PANEL_CAMPAIGNS
        '
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_SU27_TUA)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_KA50_TR)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_A10C_TEW)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F15C_RF162)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_A10C_RF162)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_A10C_BFT)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_P51D_HS)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_MULTI_TMR)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_A10C_OPFRY)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_A10C_AFT)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F5E_AGB)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_MI8_TBC)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_A10C_SSC)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F5E_AGA)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_UH1H_ARGO)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_MI8_TOF)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_A10C_TTQ)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_SPIT_OEP)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F15C_TGW)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_P51D_CHRN)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_AJS_RF162)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F15C_AGB)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_L39ZA_KUR)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_M2K_RF162)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_MULTI_MOTH)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_SPIT_TBS)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_CAR_FLG)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_P51D_BNB)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_A10C_TEWv3)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F18_AGB)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_BF109K4_JAG)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_UH1H_WA)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F86F_HOY)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F18_SH2)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_MI8_TC)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F18_RO)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_FW190A8_HOR)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F14_ZN5)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_AV8B_SW)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F18_OPON)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F5E_BSR)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F16_RF211)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F18_RS)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_A10C_OPFR)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_KA50_TP)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_P47D_TWP)
        Me.FLOW_PANEL_CAMPAIGNS.Controls.Add(Me.Panel_CPN_F14_FTB)

    End Sub

End Class
