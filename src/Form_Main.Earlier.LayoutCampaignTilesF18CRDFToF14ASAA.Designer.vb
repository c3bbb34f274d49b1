Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart34()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Button_UNINSTALL_CPN_JF17_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_JF17_MAD.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_JF17_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_JF17_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_JF17_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_JF17_MAD.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_JF17_MAD.Name = "Button_UNINSTALL_CPN_JF17_MAD"
        Me.Button_UNINSTALL_CPN_JF17_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_JF17_MAD.TabIndex = 1595
        Me.Button_UNINSTALL_CPN_JF17_MAD.TabStop = False
        Me.Button_UNINSTALL_CPN_JF17_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_JF17_MAD, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_JF17_MAD.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_JF17_MAD
        '
        Me.Button_MANUAL_CPN_JF17_MAD.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_JF17_MAD.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_JF17_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_JF17_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_JF17_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_JF17_MAD.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_JF17_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_JF17_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_JF17_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_JF17_MAD.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_JF17_MAD.Name = "Button_MANUAL_CPN_JF17_MAD"
        Me.Button_MANUAL_CPN_JF17_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_JF17_MAD.TabIndex = 1596
        Me.Button_MANUAL_CPN_JF17_MAD.TabStop = False
        Me.Button_MANUAL_CPN_JF17_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_JF17_MAD, "Module Manuals")
        Me.Button_MANUAL_CPN_JF17_MAD.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_JF17_MAD
        '
        Me.Button_SHOP_CPN_JF17_MAD.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_JF17_MAD.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_JF17_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_JF17_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_JF17_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_JF17_MAD.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_JF17_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_JF17_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_JF17_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_JF17_MAD.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_JF17_MAD.Name = "Button_SHOP_CPN_JF17_MAD"
        Me.Button_SHOP_CPN_JF17_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_JF17_MAD.TabIndex = 1597
        Me.Button_SHOP_CPN_JF17_MAD.TabStop = False
        Me.Button_SHOP_CPN_JF17_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_JF17_MAD, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_JF17_MAD.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_JF17_MAD
        '
        Me.MetroSetCheckBox_CPN_JF17_MAD.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_JF17_MAD.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_JF17_MAD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_JF17_MAD.Checked = False
        Me.MetroSetCheckBox_CPN_JF17_MAD.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_JF17_MAD.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_JF17_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_JF17_MAD.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_JF17_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_JF17_MAD.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_JF17_MAD.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_JF17_MAD.Name = "MetroSetCheckBox_CPN_JF17_MAD"
        Me.MetroSetCheckBox_CPN_JF17_MAD.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_JF17_MAD.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_JF17_MAD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_JF17_MAD.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_JF17_MAD.TabIndex = 1593
        Me.MetroSetCheckBox_CPN_JF17_MAD.TabStop = False
        Me.MetroSetCheckBox_CPN_JF17_MAD.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_JF17_MAD.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_JF17_MAD, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_JF17_MAD
        '
        Me.Button_STEAM_JF17_MAD.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_JF17_MAD.BackgroundImage = CType(resources.GetObject("Button_STEAM_JF17_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_JF17_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_JF17_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_JF17_MAD.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_JF17_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_JF17_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_JF17_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_JF17_MAD.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_JF17_MAD.Name = "Button_STEAM_JF17_MAD"
        Me.Button_STEAM_JF17_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_JF17_MAD.TabIndex = 1662
        Me.Button_STEAM_JF17_MAD.TabStop = False
        Me.Button_STEAM_JF17_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_JF17_MAD, "Module Steam Shop Page")
        Me.Button_STEAM_JF17_MAD.UseVisualStyleBackColor = False
        '
        'Button_CPN_JF17_MAD
        '
        Me.Button_CPN_JF17_MAD.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_JF17_MAD.BackgroundImage = My.Resources.Resources.MODULE_CPN_JF17_MAD
        Me.Button_CPN_JF17_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_JF17_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_JF17_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_JF17_MAD.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_JF17_MAD.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_JF17_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_JF17_MAD.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_JF17_MAD.Name = "Button_CPN_JF17_MAD"
        Me.Button_CPN_JF17_MAD.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_JF17_MAD.TabIndex = 1689
        Me.Button_CPN_JF17_MAD.TabStop = False
        Me.Button_CPN_JF17_MAD.Tag = "MODULE"
        Me.Button_CPN_JF17_MAD.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_JF17_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_JF17_MAD, "DCS: Mutually Assured Destruction (JF-17) Campaign")
        Me.Button_CPN_JF17_MAD.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F18_RODF
        '
        Me.Panel_CPN_F18_RODF.Controls.Add(Me.Button_INSTALL_CPN_F18C_RDF)
        Me.Panel_CPN_F18_RODF.Controls.Add(Me.Button_UNINSTALL_CPN_F18C_RDF)
        Me.Panel_CPN_F18_RODF.Controls.Add(Me.Button_MANUAL_CPN_F18C_RDF)
        Me.Panel_CPN_F18_RODF.Controls.Add(Me.Button_SHOP_CPN_F18C_RDF)
        Me.Panel_CPN_F18_RODF.Controls.Add(Me.Button_STEAM_FA18_RODF)
        Me.Panel_CPN_F18_RODF.Controls.Add(Me.MetroSetCheckBox_CPN_F18C_RDF)
        Me.Panel_CPN_F18_RODF.Controls.Add(Me.Button_CPN_F18C_RDF)
        Me.Panel_CPN_F18_RODF.Location = New System.Drawing.Point(1008, 2631)
        Me.Panel_CPN_F18_RODF.Name = "Panel_CPN_F18_RODF"
        Me.Panel_CPN_F18_RODF.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F18_RODF.TabIndex = 1752
        Me.Panel_CPN_F18_RODF.Tag = "DCS, F18C, SYRIA, NorthWyvern, Digital"
        '
        'Button_INSTALL_CPN_F18C_RDF
        '
        Me.Button_INSTALL_CPN_F18C_RDF.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F18C_RDF.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F18C_RDF.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F18C_RDF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F18C_RDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F18C_RDF.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F18C_RDF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F18C_RDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F18C_RDF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F18C_RDF.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F18C_RDF.Name = "Button_INSTALL_CPN_F18C_RDF"
        Me.Button_INSTALL_CPN_F18C_RDF.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F18C_RDF.TabIndex = 1600
        Me.Button_INSTALL_CPN_F18C_RDF.TabStop = False
        Me.Button_INSTALL_CPN_F18C_RDF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F18C_RDF, "Install Module")
        Me.Button_INSTALL_CPN_F18C_RDF.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F18C_RDF
        '
        Me.Button_UNINSTALL_CPN_F18C_RDF.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F18C_RDF.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F18C_RDF.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F18C_RDF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F18C_RDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F18C_RDF.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F18C_RDF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F18C_RDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F18C_RDF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F18C_RDF.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F18C_RDF.Name = "Button_UNINSTALL_CPN_F18C_RDF"
        Me.Button_UNINSTALL_CPN_F18C_RDF.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F18C_RDF.TabIndex = 1601
        Me.Button_UNINSTALL_CPN_F18C_RDF.TabStop = False
        Me.Button_UNINSTALL_CPN_F18C_RDF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F18C_RDF, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F18C_RDF.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F18C_RDF
        '
        Me.Button_MANUAL_CPN_F18C_RDF.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F18C_RDF.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F18C_RDF.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F18C_RDF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F18C_RDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F18C_RDF.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F18C_RDF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F18C_RDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F18C_RDF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F18C_RDF.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F18C_RDF.Name = "Button_MANUAL_CPN_F18C_RDF"
        Me.Button_MANUAL_CPN_F18C_RDF.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F18C_RDF.TabIndex = 1602
        Me.Button_MANUAL_CPN_F18C_RDF.TabStop = False
        Me.Button_MANUAL_CPN_F18C_RDF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F18C_RDF, "Module Manuals")
        Me.Button_MANUAL_CPN_F18C_RDF.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F18C_RDF
        '
        Me.Button_SHOP_CPN_F18C_RDF.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F18C_RDF.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F18C_RDF.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F18C_RDF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F18C_RDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F18C_RDF.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F18C_RDF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F18C_RDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F18C_RDF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F18C_RDF.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F18C_RDF.Name = "Button_SHOP_CPN_F18C_RDF"
        Me.Button_SHOP_CPN_F18C_RDF.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F18C_RDF.TabIndex = 1603
        Me.Button_SHOP_CPN_F18C_RDF.TabStop = False
        Me.Button_SHOP_CPN_F18C_RDF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F18C_RDF, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F18C_RDF.UseVisualStyleBackColor = False
        '
        'Button_STEAM_FA18_RODF
        '
        Me.Button_STEAM_FA18_RODF.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_FA18_RODF.BackgroundImage = CType(resources.GetObject("Button_STEAM_FA18_RODF.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_FA18_RODF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_FA18_RODF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_FA18_RODF.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FA18_RODF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_FA18_RODF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FA18_RODF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_FA18_RODF.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_FA18_RODF.Name = "Button_STEAM_FA18_RODF"
        Me.Button_STEAM_FA18_RODF.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_FA18_RODF.TabIndex = 1663
        Me.Button_STEAM_FA18_RODF.TabStop = False
        Me.Button_STEAM_FA18_RODF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FA18_RODF, "Module Steam Shop Page")
        Me.Button_STEAM_FA18_RODF.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F18C_RDF
        '
        Me.MetroSetCheckBox_CPN_F18C_RDF.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F18C_RDF.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F18C_RDF.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_RDF.Checked = False
        Me.MetroSetCheckBox_CPN_F18C_RDF.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_RDF.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F18C_RDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F18C_RDF.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_RDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F18C_RDF.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F18C_RDF.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F18C_RDF.Name = "MetroSetCheckBox_CPN_F18C_RDF"
        Me.MetroSetCheckBox_CPN_F18C_RDF.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F18C_RDF.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F18C_RDF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F18C_RDF.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F18C_RDF.TabIndex = 1599
        Me.MetroSetCheckBox_CPN_F18C_RDF.TabStop = False
        Me.MetroSetCheckBox_CPN_F18C_RDF.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F18C_RDF.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F18C_RDF, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_CPN_F18C_RDF
        '
        Me.Button_CPN_F18C_RDF.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F18C_RDF.BackgroundImage = My.Resources.Resources.MODULE_CPN_F18C_RDF
        Me.Button_CPN_F18C_RDF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F18C_RDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F18C_RDF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F18C_RDF.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F18C_RDF.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F18C_RDF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F18C_RDF.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F18C_RDF.Name = "Button_CPN_F18C_RDF"
        Me.Button_CPN_F18C_RDF.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F18C_RDF.TabIndex = 1688
        Me.Button_CPN_F18C_RDF.TabStop = False
        Me.Button_CPN_F18C_RDF.Tag = "MODULE"
        Me.Button_CPN_F18C_RDF.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F18C_RDF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F18C_RDF, "DCS: Raven One : Dominant Fury (F/A-18C) Campaign")
        Me.Button_CPN_F18C_RDF.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F18_ROTPL2
        '
        Me.Panel_CPN_F18_ROTPL2.Controls.Add(Me.Button_INSTALL_CPN_F18C_RPL2)
        Me.Panel_CPN_F18_ROTPL2.Controls.Add(Me.Button_UNINSTALL_CPN_F18C_RPL2)
        Me.Panel_CPN_F18_ROTPL2.Controls.Add(Me.Button_MANUAL_CPN_F18C_RPL2)
        Me.Panel_CPN_F18_ROTPL2.Controls.Add(Me.Button_STEAM_CPN_F18C_RPL2)
        Me.Panel_CPN_F18_ROTPL2.Controls.Add(Me.Button_SHOP_CPN_F18C_RPL2)
        Me.Panel_CPN_F18_ROTPL2.Controls.Add(Me.MetroSetCheckBox_CPN_F18C_RPL2)
        Me.Panel_CPN_F18_ROTPL2.Controls.Add(Me.Button_CPN_F18C_RPL2)
        Me.Panel_CPN_F18_ROTPL2.Location = New System.Drawing.Point(3, 2923)
        Me.Panel_CPN_F18_ROTPL2.Name = "Panel_CPN_F18_ROTPL2"
        Me.Panel_CPN_F18_ROTPL2.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F18_ROTPL2.TabIndex = 1751
        Me.Panel_CPN_F18_ROTPL2.Tag = "DCS, F18C, GULF, Heron417, Digital"
        '
        'Button_INSTALL_CPN_F18C_RPL2
        '
        Me.Button_INSTALL_CPN_F18C_RPL2.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F18C_RPL2.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F18C_RPL2.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F18C_RPL2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F18C_RPL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F18C_RPL2.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F18C_RPL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F18C_RPL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F18C_RPL2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F18C_RPL2.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F18C_RPL2.Name = "Button_INSTALL_CPN_F18C_RPL2"
        Me.Button_INSTALL_CPN_F18C_RPL2.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F18C_RPL2.TabIndex = 1666
        Me.Button_INSTALL_CPN_F18C_RPL2.TabStop = False
        Me.Button_INSTALL_CPN_F18C_RPL2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F18C_RPL2, "Install Module")
        Me.Button_INSTALL_CPN_F18C_RPL2.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F18C_RPL2
        '
        Me.Button_UNINSTALL_CPN_F18C_RPL2.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F18C_RPL2.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F18C_RPL2.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F18C_RPL2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F18C_RPL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F18C_RPL2.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F18C_RPL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F18C_RPL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F18C_RPL2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F18C_RPL2.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F18C_RPL2.Name = "Button_UNINSTALL_CPN_F18C_RPL2"
        Me.Button_UNINSTALL_CPN_F18C_RPL2.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F18C_RPL2.TabIndex = 1667
        Me.Button_UNINSTALL_CPN_F18C_RPL2.TabStop = False
        Me.Button_UNINSTALL_CPN_F18C_RPL2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F18C_RPL2, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F18C_RPL2.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F18C_RPL2
        '
        Me.Button_MANUAL_CPN_F18C_RPL2.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F18C_RPL2.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F18C_RPL2.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F18C_RPL2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F18C_RPL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F18C_RPL2.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F18C_RPL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F18C_RPL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F18C_RPL2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F18C_RPL2.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F18C_RPL2.Name = "Button_MANUAL_CPN_F18C_RPL2"
        Me.Button_MANUAL_CPN_F18C_RPL2.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F18C_RPL2.TabIndex = 1668
        Me.Button_MANUAL_CPN_F18C_RPL2.TabStop = False
        Me.Button_MANUAL_CPN_F18C_RPL2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F18C_RPL2, "Module Manuals")
        Me.Button_MANUAL_CPN_F18C_RPL2.UseVisualStyleBackColor = False
        '
        'Button_STEAM_CPN_F18C_RPL2
        '
        Me.Button_STEAM_CPN_F18C_RPL2.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_CPN_F18C_RPL2.BackgroundImage = CType(resources.GetObject("Button_STEAM_CPN_F18C_RPL2.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_CPN_F18C_RPL2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_CPN_F18C_RPL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_CPN_F18C_RPL2.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_CPN_F18C_RPL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_CPN_F18C_RPL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_CPN_F18C_RPL2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_CPN_F18C_RPL2.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_CPN_F18C_RPL2.Name = "Button_STEAM_CPN_F18C_RPL2"
        Me.Button_STEAM_CPN_F18C_RPL2.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_CPN_F18C_RPL2.TabIndex = 1670
        Me.Button_STEAM_CPN_F18C_RPL2.TabStop = False
        Me.Button_STEAM_CPN_F18C_RPL2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_CPN_F18C_RPL2, "Module Steam Shop Page")
        Me.Button_STEAM_CPN_F18C_RPL2.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F18C_RPL2
        '
        Me.Button_SHOP_CPN_F18C_RPL2.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F18C_RPL2.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F18C_RPL2.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F18C_RPL2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F18C_RPL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F18C_RPL2.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F18C_RPL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F18C_RPL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F18C_RPL2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F18C_RPL2.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F18C_RPL2.Name = "Button_SHOP_CPN_F18C_RPL2"
        Me.Button_SHOP_CPN_F18C_RPL2.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F18C_RPL2.TabIndex = 1669
        Me.Button_SHOP_CPN_F18C_RPL2.TabStop = False
        Me.Button_SHOP_CPN_F18C_RPL2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F18C_RPL2, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F18C_RPL2.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F18C_RPL2
        '
        Me.MetroSetCheckBox_CPN_F18C_RPL2.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F18C_RPL2.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F18C_RPL2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_RPL2.Checked = False
        Me.MetroSetCheckBox_CPN_F18C_RPL2.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_RPL2.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F18C_RPL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F18C_RPL2.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_RPL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F18C_RPL2.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F18C_RPL2.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F18C_RPL2.Name = "MetroSetCheckBox_CPN_F18C_RPL2"
        Me.MetroSetCheckBox_CPN_F18C_RPL2.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F18C_RPL2.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F18C_RPL2.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F18C_RPL2.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F18C_RPL2.TabIndex = 1665
        Me.MetroSetCheckBox_CPN_F18C_RPL2.TabStop = False
        Me.MetroSetCheckBox_CPN_F18C_RPL2.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F18C_RPL2.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F18C_RPL2, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_CPN_F18C_RPL2
        '
        Me.Button_CPN_F18C_RPL2.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F18C_RPL2.BackgroundImage = My.Resources.Resources.MODULE_CPN_F18C_RPL_II
        Me.Button_CPN_F18C_RPL2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F18C_RPL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F18C_RPL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F18C_RPL2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F18C_RPL2.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F18C_RPL2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F18C_RPL2.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F18C_RPL2.Name = "Button_CPN_F18C_RPL2"
        Me.Button_CPN_F18C_RPL2.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F18C_RPL2.TabIndex = 1687
        Me.Button_CPN_F18C_RPL2.TabStop = False
        Me.Button_CPN_F18C_RPL2.Tag = "MODULE"
        Me.Button_CPN_F18C_RPL2.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F18C_RPL2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F18C_RPL2, "DCS: Rise of the Persian Lion Part II (F/A-18C) Campaign")
        Me.Button_CPN_F18C_RPL2.UseVisualStyleBackColor = False
        '
        'Panel_CPN_AH64_MAD
        '
        Me.Panel_CPN_AH64_MAD.Controls.Add(Me.Button_INSTALL_CPN_AH64D_MAD)
        Me.Panel_CPN_AH64_MAD.Controls.Add(Me.Button_UNINSTALL_CPN_AH64D_MAD)
        Me.Panel_CPN_AH64_MAD.Controls.Add(Me.Button_STEAM_CPN_AH64D_MAD)
        Me.Panel_CPN_AH64_MAD.Controls.Add(Me.Button_MANUAL_CPN_AH64D_MAD)
        Me.Panel_CPN_AH64_MAD.Controls.Add(Me.MetroSetCheckBox_CPN_AH64D_MAD)
        Me.Panel_CPN_AH64_MAD.Controls.Add(Me.Button_SHOP_CPN_AH64D_MAD)
        Me.Panel_CPN_AH64_MAD.Controls.Add(Me.Button_CPN_AH64D_MAD)
        Me.Panel_CPN_AH64_MAD.Location = New System.Drawing.Point(204, 2923)
        Me.Panel_CPN_AH64_MAD.Name = "Panel_CPN_AH64_MAD"
        Me.Panel_CPN_AH64_MAD.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_AH64_MAD.TabIndex = 1750
        Me.Panel_CPN_AH64_MAD.Tag = "DCS, AH64D, GULF, StoneSky, Digital"
        '
        'Button_INSTALL_CPN_AH64D_MAD
        '
        Me.Button_INSTALL_CPN_AH64D_MAD.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_AH64D_MAD.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_AH64D_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_AH64D_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_AH64D_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_AH64D_MAD.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_AH64D_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_AH64D_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_AH64D_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_AH64D_MAD.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_AH64D_MAD.Name = "Button_INSTALL_CPN_AH64D_MAD"
        Me.Button_INSTALL_CPN_AH64D_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_AH64D_MAD.TabIndex = 1674
        Me.Button_INSTALL_CPN_AH64D_MAD.TabStop = False
        Me.Button_INSTALL_CPN_AH64D_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_AH64D_MAD, "Install Module")
        Me.Button_INSTALL_CPN_AH64D_MAD.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_AH64D_MAD
        '
        Me.Button_UNINSTALL_CPN_AH64D_MAD.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_AH64D_MAD.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_AH64D_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_AH64D_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_AH64D_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_AH64D_MAD.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_AH64D_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_AH64D_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_AH64D_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_AH64D_MAD.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_AH64D_MAD.Name = "Button_UNINSTALL_CPN_AH64D_MAD"
        Me.Button_UNINSTALL_CPN_AH64D_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_AH64D_MAD.TabIndex = 1675
        Me.Button_UNINSTALL_CPN_AH64D_MAD.TabStop = False
        Me.Button_UNINSTALL_CPN_AH64D_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_AH64D_MAD, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_AH64D_MAD.UseVisualStyleBackColor = False
        '
        'Button_STEAM_CPN_AH64D_MAD
        '
        Me.Button_STEAM_CPN_AH64D_MAD.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_CPN_AH64D_MAD.BackgroundImage = CType(resources.GetObject("Button_STEAM_CPN_AH64D_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_CPN_AH64D_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_CPN_AH64D_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_CPN_AH64D_MAD.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_CPN_AH64D_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_CPN_AH64D_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_CPN_AH64D_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_CPN_AH64D_MAD.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_CPN_AH64D_MAD.Name = "Button_STEAM_CPN_AH64D_MAD"
        Me.Button_STEAM_CPN_AH64D_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_CPN_AH64D_MAD.TabIndex = 1678
        Me.Button_STEAM_CPN_AH64D_MAD.TabStop = False
        Me.Button_STEAM_CPN_AH64D_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_CPN_AH64D_MAD, "Module Steam Shop Page")
        Me.Button_STEAM_CPN_AH64D_MAD.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_AH64D_MAD
        '
        Me.Button_MANUAL_CPN_AH64D_MAD.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_AH64D_MAD.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_AH64D_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_AH64D_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_AH64D_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_AH64D_MAD.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_AH64D_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_AH64D_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_AH64D_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_AH64D_MAD.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_AH64D_MAD.Name = "Button_MANUAL_CPN_AH64D_MAD"
        Me.Button_MANUAL_CPN_AH64D_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_AH64D_MAD.TabIndex = 1676
        Me.Button_MANUAL_CPN_AH64D_MAD.TabStop = False
        Me.Button_MANUAL_CPN_AH64D_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_AH64D_MAD, "Module Manuals")
        Me.Button_MANUAL_CPN_AH64D_MAD.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_AH64D_MAD
        '
        Me.MetroSetCheckBox_CPN_AH64D_MAD.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_AH64D_MAD.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_AH64D_MAD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AH64D_MAD.Checked = False
        Me.MetroSetCheckBox_CPN_AH64D_MAD.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AH64D_MAD.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_AH64D_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_AH64D_MAD.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AH64D_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_AH64D_MAD.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_AH64D_MAD.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_AH64D_MAD.Name = "MetroSetCheckBox_CPN_AH64D_MAD"
        Me.MetroSetCheckBox_CPN_AH64D_MAD.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_AH64D_MAD.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_AH64D_MAD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_AH64D_MAD.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_AH64D_MAD.TabIndex = 1673
        Me.MetroSetCheckBox_CPN_AH64D_MAD.TabStop = False
        Me.MetroSetCheckBox_CPN_AH64D_MAD.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_AH64D_MAD.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_AH64D_MAD, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_SHOP_CPN_AH64D_MAD
        '
        Me.Button_SHOP_CPN_AH64D_MAD.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_AH64D_MAD.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_AH64D_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_AH64D_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_AH64D_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_AH64D_MAD.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_AH64D_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_AH64D_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_AH64D_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_AH64D_MAD.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_AH64D_MAD.Name = "Button_SHOP_CPN_AH64D_MAD"
        Me.Button_SHOP_CPN_AH64D_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_AH64D_MAD.TabIndex = 1677
        Me.Button_SHOP_CPN_AH64D_MAD.TabStop = False
        Me.Button_SHOP_CPN_AH64D_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_AH64D_MAD, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_AH64D_MAD.UseVisualStyleBackColor = False
        '
        'Button_CPN_AH64D_MAD
        '
        Me.Button_CPN_AH64D_MAD.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_AH64D_MAD.BackgroundImage = My.Resources.Resources.MODULE_CPN_AH64D_MAD
        Me.Button_CPN_AH64D_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_AH64D_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_AH64D_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_AH64D_MAD.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_AH64D_MAD.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_AH64D_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_AH64D_MAD.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_AH64D_MAD.Name = "Button_CPN_AH64D_MAD"
        Me.Button_CPN_AH64D_MAD.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_AH64D_MAD.TabIndex = 1671
        Me.Button_CPN_AH64D_MAD.TabStop = False
        Me.Button_CPN_AH64D_MAD.Tag = "MODULE"
        Me.Button_CPN_AH64D_MAD.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_AH64D_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_AH64D_MAD, "DCS: Mutually Assured Destruction (AH-64D) Campaign")
        Me.Button_CPN_AH64D_MAD.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F14_SAA
        '
        Me.Panel_CPN_F14_SAA.Controls.Add(Me.Button_INSTALL_CPN_F14A_SAA)
        Me.Panel_CPN_F14_SAA.Controls.Add(Me.Button_STEAM_CPN_F14A_SAA)
        Me.Panel_CPN_F14_SAA.Controls.Add(Me.Button_UNINSTALL_CPN_F14A_SAA)
        Me.Panel_CPN_F14_SAA.Controls.Add(Me.MetroSetCheckBox_CPN_F14A_SAA)
        Me.Panel_CPN_F14_SAA.Controls.Add(Me.Button_MANUAL_CPN_F14A_SAA)
        Me.Panel_CPN_F14_SAA.Controls.Add(Me.Button_SHOP_CPN_F14A_SAA)
        Me.Panel_CPN_F14_SAA.Controls.Add(Me.Button_CPN_F14A_SAA)
        Me.Panel_CPN_F14_SAA.Location = New System.Drawing.Point(405, 2923)
        Me.Panel_CPN_F14_SAA.Name = "Panel_CPN_F14_SAA"
        Me.Panel_CPN_F14_SAA.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F14_SAA.TabIndex = 1749
        Me.Panel_CPN_F14_SAA.Tag = "DCS, F14AB, NTTR, Reflected, Digital"
        '
        'Button_INSTALL_CPN_F14A_SAA
        '
        Me.Button_INSTALL_CPN_F14A_SAA.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F14A_SAA.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F14A_SAA.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F14A_SAA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F14A_SAA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F14A_SAA.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F14A_SAA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F14A_SAA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F14A_SAA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F14A_SAA.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F14A_SAA.Name = "Button_INSTALL_CPN_F14A_SAA"
        Me.Button_INSTALL_CPN_F14A_SAA.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F14A_SAA.TabIndex = 1681
        Me.Button_INSTALL_CPN_F14A_SAA.TabStop = False
        Me.Button_INSTALL_CPN_F14A_SAA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F14A_SAA, "Install Module")
        Me.Button_INSTALL_CPN_F14A_SAA.UseVisualStyleBackColor = False
        '
        'Button_STEAM_CPN_F14A_SAA
        '
        Me.Button_STEAM_CPN_F14A_SAA.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_CPN_F14A_SAA.BackgroundImage = CType(resources.GetObject("Button_STEAM_CPN_F14A_SAA.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_CPN_F14A_SAA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_CPN_F14A_SAA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_CPN_F14A_SAA.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_CPN_F14A_SAA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_CPN_F14A_SAA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_CPN_F14A_SAA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_CPN_F14A_SAA.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_CPN_F14A_SAA.Name = "Button_STEAM_CPN_F14A_SAA"
        Me.Button_STEAM_CPN_F14A_SAA.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_CPN_F14A_SAA.TabIndex = 1685
        Me.Button_STEAM_CPN_F14A_SAA.TabStop = False
        Me.Button_STEAM_CPN_F14A_SAA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_CPN_F14A_SAA, "Module Steam Shop Page")
        Me.Button_STEAM_CPN_F14A_SAA.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F14A_SAA
        '
        Me.Button_UNINSTALL_CPN_F14A_SAA.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F14A_SAA.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F14A_SAA.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F14A_SAA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F14A_SAA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F14A_SAA.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F14A_SAA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F14A_SAA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F14A_SAA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F14A_SAA.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F14A_SAA.Name = "Button_UNINSTALL_CPN_F14A_SAA"
        Me.Button_UNINSTALL_CPN_F14A_SAA.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F14A_SAA.TabIndex = 1682
        Me.Button_UNINSTALL_CPN_F14A_SAA.TabStop = False
        Me.Button_UNINSTALL_CPN_F14A_SAA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F14A_SAA, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F14A_SAA.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F14A_SAA
        '
        Me.MetroSetCheckBox_CPN_F14A_SAA.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F14A_SAA.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F14A_SAA.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F14A_SAA.Checked = False
        Me.MetroSetCheckBox_CPN_F14A_SAA.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F14A_SAA.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F14A_SAA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F14A_SAA.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F14A_SAA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F14A_SAA.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F14A_SAA.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F14A_SAA.Name = "MetroSetCheckBox_CPN_F14A_SAA"
        Me.MetroSetCheckBox_CPN_F14A_SAA.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F14A_SAA.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F14A_SAA.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F14A_SAA.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F14A_SAA.TabIndex = 1680
        Me.MetroSetCheckBox_CPN_F14A_SAA.TabStop = False
        Me.MetroSetCheckBox_CPN_F14A_SAA.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F14A_SAA.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F14A_SAA, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_MANUAL_CPN_F14A_SAA
        '
        Me.Button_MANUAL_CPN_F14A_SAA.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F14A_SAA.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F14A_SAA.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F14A_SAA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F14A_SAA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F14A_SAA.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F14A_SAA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F14A_SAA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F14A_SAA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F14A_SAA.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F14A_SAA.Name = "Button_MANUAL_CPN_F14A_SAA"
        Me.Button_MANUAL_CPN_F14A_SAA.Size = New System.Drawing.Size(16, 16)
    End Sub

End Class
