Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart33()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_DUAL_MAD, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_STEAM_DUAL_MAD.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_DUAL_MAD.BackgroundImage = CType(resources.GetObject("Button_STEAM_DUAL_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_DUAL_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_DUAL_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_DUAL_MAD.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_DUAL_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_DUAL_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_DUAL_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_DUAL_MAD.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_DUAL_MAD.Name = "Button_STEAM_DUAL_MAD"
        Me.Button_STEAM_DUAL_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_DUAL_MAD.TabIndex = 1657
        Me.Button_STEAM_DUAL_MAD.TabStop = False
        Me.Button_STEAM_DUAL_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_DUAL_MAD, "Module Steam Shop Page")
        Me.Button_STEAM_DUAL_MAD.UseVisualStyleBackColor = False
        '
        'Button_CPN_DUAL_MAD
        '
        Me.Button_CPN_DUAL_MAD.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_DUAL_MAD.BackgroundImage = My.Resources.Resources.MODULE_CPN_DUAL_MAD
        Me.Button_CPN_DUAL_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_DUAL_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_DUAL_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_DUAL_MAD.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_DUAL_MAD.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_DUAL_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_DUAL_MAD.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_DUAL_MAD.Name = "Button_CPN_DUAL_MAD"
        Me.Button_CPN_DUAL_MAD.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_DUAL_MAD.TabIndex = 1718
        Me.Button_CPN_DUAL_MAD.TabStop = False
        Me.Button_CPN_DUAL_MAD.Tag = "MODULE"
        Me.Button_CPN_DUAL_MAD.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_DUAL_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_DUAL_MAD, "DCS: Mutually Assured Destruction (UH-1H or SA-342) Campaign")
        Me.Button_CPN_DUAL_MAD.UseVisualStyleBackColor = False
        '
        'Panel_CPN_AV8B_OHF
        '
        Me.Panel_CPN_AV8B_OHF.Controls.Add(Me.Button_INSTALL_CPN_AV8B_OHF)
        Me.Panel_CPN_AV8B_OHF.Controls.Add(Me.Button_UNINSTALL_CPN_AV8B_OHF)
        Me.Panel_CPN_AV8B_OHF.Controls.Add(Me.Button_MANUAL_CPN_AV8B_OHF)
        Me.Panel_CPN_AV8B_OHF.Controls.Add(Me.Button_SHOP_CPN_AV8B_OHF)
        Me.Panel_CPN_AV8B_OHF.Controls.Add(Me.MetroSetCheckBox_CPN_AV8B_OHF)
        Me.Panel_CPN_AV8B_OHF.Controls.Add(Me.Button_STEAM_AV8B_OHF)
        Me.Panel_CPN_AV8B_OHF.Controls.Add(Me.Button_CPN_AV8B_OHF)
        Me.Panel_CPN_AV8B_OHF.Location = New System.Drawing.Point(3, 2631)
        Me.Panel_CPN_AV8B_OHF.Name = "Panel_CPN_AV8B_OHF"
        Me.Panel_CPN_AV8B_OHF.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_AV8B_OHF.TabIndex = 1757
        Me.Panel_CPN_AV8B_OHF.Tag = "DCS, AV8B, GULF, Sorelro, Digital"
        '
        'Button_INSTALL_CPN_AV8B_OHF
        '
        Me.Button_INSTALL_CPN_AV8B_OHF.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_AV8B_OHF.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_AV8B_OHF.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_AV8B_OHF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_AV8B_OHF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_AV8B_OHF.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_AV8B_OHF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_AV8B_OHF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_AV8B_OHF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_AV8B_OHF.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_AV8B_OHF.Name = "Button_INSTALL_CPN_AV8B_OHF"
        Me.Button_INSTALL_CPN_AV8B_OHF.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_AV8B_OHF.TabIndex = 1570
        Me.Button_INSTALL_CPN_AV8B_OHF.TabStop = False
        Me.Button_INSTALL_CPN_AV8B_OHF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_AV8B_OHF, "Install Module")
        Me.Button_INSTALL_CPN_AV8B_OHF.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_AV8B_OHF
        '
        Me.Button_UNINSTALL_CPN_AV8B_OHF.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_AV8B_OHF.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_AV8B_OHF.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_AV8B_OHF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_AV8B_OHF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_AV8B_OHF.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_AV8B_OHF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_AV8B_OHF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_AV8B_OHF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_AV8B_OHF.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_AV8B_OHF.Name = "Button_UNINSTALL_CPN_AV8B_OHF"
        Me.Button_UNINSTALL_CPN_AV8B_OHF.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_AV8B_OHF.TabIndex = 1571
        Me.Button_UNINSTALL_CPN_AV8B_OHF.TabStop = False
        Me.Button_UNINSTALL_CPN_AV8B_OHF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_AV8B_OHF, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_AV8B_OHF.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_AV8B_OHF
        '
        Me.Button_MANUAL_CPN_AV8B_OHF.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_AV8B_OHF.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_AV8B_OHF.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_AV8B_OHF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_AV8B_OHF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_AV8B_OHF.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_AV8B_OHF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_AV8B_OHF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_AV8B_OHF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_AV8B_OHF.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_AV8B_OHF.Name = "Button_MANUAL_CPN_AV8B_OHF"
        Me.Button_MANUAL_CPN_AV8B_OHF.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_AV8B_OHF.TabIndex = 1572
        Me.Button_MANUAL_CPN_AV8B_OHF.TabStop = False
        Me.Button_MANUAL_CPN_AV8B_OHF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_AV8B_OHF, "Module Manuals")
        Me.Button_MANUAL_CPN_AV8B_OHF.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_AV8B_OHF
        '
        Me.Button_SHOP_CPN_AV8B_OHF.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_AV8B_OHF.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_AV8B_OHF.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_AV8B_OHF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_AV8B_OHF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_AV8B_OHF.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_AV8B_OHF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_AV8B_OHF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_AV8B_OHF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_AV8B_OHF.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_AV8B_OHF.Name = "Button_SHOP_CPN_AV8B_OHF"
        Me.Button_SHOP_CPN_AV8B_OHF.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_AV8B_OHF.TabIndex = 1573
        Me.Button_SHOP_CPN_AV8B_OHF.TabStop = False
        Me.Button_SHOP_CPN_AV8B_OHF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_AV8B_OHF, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_AV8B_OHF.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_AV8B_OHF
        '
        Me.MetroSetCheckBox_CPN_AV8B_OHF.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_AV8B_OHF.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_AV8B_OHF.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AV8B_OHF.Checked = False
        Me.MetroSetCheckBox_CPN_AV8B_OHF.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AV8B_OHF.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_AV8B_OHF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_AV8B_OHF.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AV8B_OHF.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_AV8B_OHF.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_AV8B_OHF.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_AV8B_OHF.Name = "MetroSetCheckBox_CPN_AV8B_OHF"
        Me.MetroSetCheckBox_CPN_AV8B_OHF.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_AV8B_OHF.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_AV8B_OHF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_AV8B_OHF.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_AV8B_OHF.TabIndex = 1569
        Me.MetroSetCheckBox_CPN_AV8B_OHF.TabStop = False
        Me.MetroSetCheckBox_CPN_AV8B_OHF.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_AV8B_OHF.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_AV8B_OHF, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_AV8B_OHF
        '
        Me.Button_STEAM_AV8B_OHF.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_AV8B_OHF.BackgroundImage = CType(resources.GetObject("Button_STEAM_AV8B_OHF.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_AV8B_OHF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_AV8B_OHF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_AV8B_OHF.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_AV8B_OHF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_AV8B_OHF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_AV8B_OHF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_AV8B_OHF.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_AV8B_OHF.Name = "Button_STEAM_AV8B_OHF"
        Me.Button_STEAM_AV8B_OHF.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_AV8B_OHF.TabIndex = 1658
        Me.Button_STEAM_AV8B_OHF.TabStop = False
        Me.Button_STEAM_AV8B_OHF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_AV8B_OHF, "Module Steam Shop Page")
        Me.Button_STEAM_AV8B_OHF.UseVisualStyleBackColor = False
        '
        'Button_CPN_AV8B_OHF
        '
        Me.Button_CPN_AV8B_OHF.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_AV8B_OHF.BackgroundImage = My.Resources.Resources.MODULE_CPN_AV8B_OHF
        Me.Button_CPN_AV8B_OHF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_AV8B_OHF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_AV8B_OHF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_AV8B_OHF.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_AV8B_OHF.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_AV8B_OHF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_AV8B_OHF.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_AV8B_OHF.Name = "Button_CPN_AV8B_OHF"
        Me.Button_CPN_AV8B_OHF.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_AV8B_OHF.TabIndex = 1705
        Me.Button_CPN_AV8B_OHF.TabStop = False
        Me.Button_CPN_AV8B_OHF.Tag = "MODULE"
        Me.Button_CPN_AV8B_OHF.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_AV8B_OHF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_AV8B_OHF, "DCS: Operation Hormuz Freedom (AV-8B) Campaign")
        Me.Button_CPN_AV8B_OHF.UseVisualStyleBackColor = False
        '
        'Panel_CPN_A10C_OAS
        '
        Me.Panel_CPN_A10C_OAS.Controls.Add(Me.Button_INSTALL_CPN_A10C_OAS)
        Me.Panel_CPN_A10C_OAS.Controls.Add(Me.Button_UNINSTALL_CPN_A10C_OAS)
        Me.Panel_CPN_A10C_OAS.Controls.Add(Me.Button_MANUAL_CPN_A10C_OAS)
        Me.Panel_CPN_A10C_OAS.Controls.Add(Me.Button_SHOP_CPN_A10C_OAS)
        Me.Panel_CPN_A10C_OAS.Controls.Add(Me.MetroSetCheckBox_CPN_A10C_OAS)
        Me.Panel_CPN_A10C_OAS.Controls.Add(Me.Button_STEAM_A10C_OAS)
        Me.Panel_CPN_A10C_OAS.Controls.Add(Me.Button_CPN_A10C_OAS)
        Me.Panel_CPN_A10C_OAS.Location = New System.Drawing.Point(204, 2631)
        Me.Panel_CPN_A10C_OAS.Name = "Panel_CPN_A10C_OAS"
        Me.Panel_CPN_A10C_OAS.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_A10C_OAS.TabIndex = 1756
        Me.Panel_CPN_A10C_OAS.Tag = "DCS, A10C, CAUCASUS, CombatKing, Digital"
        '
        'Button_INSTALL_CPN_A10C_OAS
        '
        Me.Button_INSTALL_CPN_A10C_OAS.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_A10C_OAS.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_A10C_OAS.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_A10C_OAS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_A10C_OAS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_A10C_OAS.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_A10C_OAS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_A10C_OAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_A10C_OAS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_A10C_OAS.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_A10C_OAS.Name = "Button_INSTALL_CPN_A10C_OAS"
        Me.Button_INSTALL_CPN_A10C_OAS.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_A10C_OAS.TabIndex = 1576
        Me.Button_INSTALL_CPN_A10C_OAS.TabStop = False
        Me.Button_INSTALL_CPN_A10C_OAS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_A10C_OAS, "Install Module")
        Me.Button_INSTALL_CPN_A10C_OAS.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_A10C_OAS
        '
        Me.Button_UNINSTALL_CPN_A10C_OAS.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_A10C_OAS.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_A10C_OAS.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_A10C_OAS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_A10C_OAS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_A10C_OAS.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_A10C_OAS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_A10C_OAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_A10C_OAS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_A10C_OAS.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_A10C_OAS.Name = "Button_UNINSTALL_CPN_A10C_OAS"
        Me.Button_UNINSTALL_CPN_A10C_OAS.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_A10C_OAS.TabIndex = 1577
        Me.Button_UNINSTALL_CPN_A10C_OAS.TabStop = False
        Me.Button_UNINSTALL_CPN_A10C_OAS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_A10C_OAS, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_A10C_OAS.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_A10C_OAS
        '
        Me.Button_MANUAL_CPN_A10C_OAS.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_A10C_OAS.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_A10C_OAS.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_A10C_OAS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_A10C_OAS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_A10C_OAS.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_A10C_OAS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_A10C_OAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_A10C_OAS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_A10C_OAS.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_A10C_OAS.Name = "Button_MANUAL_CPN_A10C_OAS"
        Me.Button_MANUAL_CPN_A10C_OAS.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_A10C_OAS.TabIndex = 1578
        Me.Button_MANUAL_CPN_A10C_OAS.TabStop = False
        Me.Button_MANUAL_CPN_A10C_OAS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_A10C_OAS, "Module Manuals")
        Me.Button_MANUAL_CPN_A10C_OAS.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_A10C_OAS
        '
        Me.Button_SHOP_CPN_A10C_OAS.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_A10C_OAS.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_A10C_OAS.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_A10C_OAS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_A10C_OAS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_A10C_OAS.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_A10C_OAS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_A10C_OAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_A10C_OAS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_A10C_OAS.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_A10C_OAS.Name = "Button_SHOP_CPN_A10C_OAS"
        Me.Button_SHOP_CPN_A10C_OAS.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_A10C_OAS.TabIndex = 1579
        Me.Button_SHOP_CPN_A10C_OAS.TabStop = False
        Me.Button_SHOP_CPN_A10C_OAS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_A10C_OAS, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_A10C_OAS.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_A10C_OAS
        '
        Me.MetroSetCheckBox_CPN_A10C_OAS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_A10C_OAS.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_A10C_OAS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_OAS.Checked = False
        Me.MetroSetCheckBox_CPN_A10C_OAS.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_OAS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_A10C_OAS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_A10C_OAS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_OAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_A10C_OAS.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_A10C_OAS.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_A10C_OAS.Name = "MetroSetCheckBox_CPN_A10C_OAS"
        Me.MetroSetCheckBox_CPN_A10C_OAS.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_A10C_OAS.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_A10C_OAS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_A10C_OAS.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_A10C_OAS.TabIndex = 1575
        Me.MetroSetCheckBox_CPN_A10C_OAS.TabStop = False
        Me.MetroSetCheckBox_CPN_A10C_OAS.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_A10C_OAS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_A10C_OAS, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_A10C_OAS
        '
        Me.Button_STEAM_A10C_OAS.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_A10C_OAS.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10C_OAS.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_A10C_OAS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_A10C_OAS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_A10C_OAS.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_A10C_OAS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_A10C_OAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_A10C_OAS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_A10C_OAS.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_A10C_OAS.Name = "Button_STEAM_A10C_OAS"
        Me.Button_STEAM_A10C_OAS.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_A10C_OAS.TabIndex = 1659
        Me.Button_STEAM_A10C_OAS.TabStop = False
        Me.Button_STEAM_A10C_OAS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_A10C_OAS, "Module Steam Shop Page")
        Me.Button_STEAM_A10C_OAS.UseVisualStyleBackColor = False
        '
        'Button_CPN_A10C_OAS
        '
        Me.Button_CPN_A10C_OAS.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_A10C_OAS.BackgroundImage = My.Resources.Resources.MODULE_CPN_A10C_OAS
        Me.Button_CPN_A10C_OAS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_A10C_OAS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_A10C_OAS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_A10C_OAS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_A10C_OAS.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_A10C_OAS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_A10C_OAS.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_A10C_OAS.Name = "Button_CPN_A10C_OAS"
        Me.Button_CPN_A10C_OAS.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_A10C_OAS.TabIndex = 1704
        Me.Button_CPN_A10C_OAS.TabStop = False
        Me.Button_CPN_A10C_OAS.Tag = "MODULE"
        Me.Button_CPN_A10C_OAS.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_A10C_OAS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_A10C_OAS, "DCS: Operation Agile Spear (A-10C) Campaign")
        Me.Button_CPN_A10C_OAS.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F14_OSW
        '
        Me.Panel_CPN_F14_OSW.Controls.Add(Me.Button_INSTALL_CPN_F14B_OSW)
        Me.Panel_CPN_F14_OSW.Controls.Add(Me.Button_UNINSTALL_CPN_F14B_OSW)
        Me.Panel_CPN_F14_OSW.Controls.Add(Me.Button_MANUAL_CPN_F14B_OSW)
        Me.Panel_CPN_F14_OSW.Controls.Add(Me.Button_SHOP_CPN_F14B_OSW)
        Me.Panel_CPN_F14_OSW.Controls.Add(Me.MetroSetCheckBox_CPN_F14B_OSW)
        Me.Panel_CPN_F14_OSW.Controls.Add(Me.Button_STEAM_F14_OSW)
        Me.Panel_CPN_F14_OSW.Controls.Add(Me.Button_CPN_F14B_OSW)
        Me.Panel_CPN_F14_OSW.Location = New System.Drawing.Point(405, 2631)
        Me.Panel_CPN_F14_OSW.Name = "Panel_CPN_F14_OSW"
        Me.Panel_CPN_F14_OSW.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F14_OSW.TabIndex = 1755
        Me.Panel_CPN_F14_OSW.Tag = "DCS, F14AB, GULF, Sandman, Digital"
        '
        'Button_INSTALL_CPN_F14B_OSW
        '
        Me.Button_INSTALL_CPN_F14B_OSW.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F14B_OSW.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F14B_OSW.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F14B_OSW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F14B_OSW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F14B_OSW.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F14B_OSW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F14B_OSW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F14B_OSW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F14B_OSW.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F14B_OSW.Name = "Button_INSTALL_CPN_F14B_OSW"
        Me.Button_INSTALL_CPN_F14B_OSW.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F14B_OSW.TabIndex = 1582
        Me.Button_INSTALL_CPN_F14B_OSW.TabStop = False
        Me.Button_INSTALL_CPN_F14B_OSW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F14B_OSW, "Install Module")
        Me.Button_INSTALL_CPN_F14B_OSW.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F14B_OSW
        '
        Me.Button_UNINSTALL_CPN_F14B_OSW.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F14B_OSW.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F14B_OSW.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F14B_OSW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F14B_OSW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F14B_OSW.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F14B_OSW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F14B_OSW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F14B_OSW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F14B_OSW.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F14B_OSW.Name = "Button_UNINSTALL_CPN_F14B_OSW"
        Me.Button_UNINSTALL_CPN_F14B_OSW.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F14B_OSW.TabIndex = 1583
        Me.Button_UNINSTALL_CPN_F14B_OSW.TabStop = False
        Me.Button_UNINSTALL_CPN_F14B_OSW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F14B_OSW, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F14B_OSW.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F14B_OSW
        '
        Me.Button_MANUAL_CPN_F14B_OSW.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F14B_OSW.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F14B_OSW.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F14B_OSW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F14B_OSW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F14B_OSW.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F14B_OSW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F14B_OSW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F14B_OSW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F14B_OSW.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F14B_OSW.Name = "Button_MANUAL_CPN_F14B_OSW"
        Me.Button_MANUAL_CPN_F14B_OSW.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F14B_OSW.TabIndex = 1584
        Me.Button_MANUAL_CPN_F14B_OSW.TabStop = False
        Me.Button_MANUAL_CPN_F14B_OSW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F14B_OSW, "Module Manuals")
        Me.Button_MANUAL_CPN_F14B_OSW.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F14B_OSW
        '
        Me.Button_SHOP_CPN_F14B_OSW.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F14B_OSW.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F14B_OSW.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F14B_OSW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F14B_OSW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F14B_OSW.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F14B_OSW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F14B_OSW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F14B_OSW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F14B_OSW.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F14B_OSW.Name = "Button_SHOP_CPN_F14B_OSW"
        Me.Button_SHOP_CPN_F14B_OSW.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F14B_OSW.TabIndex = 1585
        Me.Button_SHOP_CPN_F14B_OSW.TabStop = False
        Me.Button_SHOP_CPN_F14B_OSW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F14B_OSW, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F14B_OSW.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F14B_OSW
        '
        Me.MetroSetCheckBox_CPN_F14B_OSW.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F14B_OSW.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F14B_OSW.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F14B_OSW.Checked = False
        Me.MetroSetCheckBox_CPN_F14B_OSW.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F14B_OSW.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F14B_OSW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F14B_OSW.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F14B_OSW.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F14B_OSW.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F14B_OSW.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F14B_OSW.Name = "MetroSetCheckBox_CPN_F14B_OSW"
        Me.MetroSetCheckBox_CPN_F14B_OSW.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F14B_OSW.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F14B_OSW.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F14B_OSW.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F14B_OSW.TabIndex = 1581
        Me.MetroSetCheckBox_CPN_F14B_OSW.TabStop = False
        Me.MetroSetCheckBox_CPN_F14B_OSW.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F14B_OSW.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F14B_OSW, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_F14_OSW
        '
        Me.Button_STEAM_F14_OSW.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_F14_OSW.BackgroundImage = CType(resources.GetObject("Button_STEAM_F14_OSW.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_F14_OSW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_F14_OSW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_F14_OSW.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F14_OSW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_F14_OSW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F14_OSW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_F14_OSW.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_F14_OSW.Name = "Button_STEAM_F14_OSW"
        Me.Button_STEAM_F14_OSW.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_F14_OSW.TabIndex = 1660
        Me.Button_STEAM_F14_OSW.TabStop = False
        Me.Button_STEAM_F14_OSW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F14_OSW, "Module Steam Shop Page")
        Me.Button_STEAM_F14_OSW.UseVisualStyleBackColor = False
        '
        'Button_CPN_F14B_OSW
        '
        Me.Button_CPN_F14B_OSW.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F14B_OSW.BackgroundImage = My.Resources.Resources.MODULE_CPN_F14A_OSW
        Me.Button_CPN_F14B_OSW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F14B_OSW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F14B_OSW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F14B_OSW.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F14B_OSW.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F14B_OSW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F14B_OSW.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F14B_OSW.Name = "Button_CPN_F14B_OSW"
        Me.Button_CPN_F14B_OSW.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F14B_OSW.TabIndex = 1703
        Me.Button_CPN_F14B_OSW.TabStop = False
        Me.Button_CPN_F14B_OSW.Tag = "MODULE"
        Me.Button_CPN_F14B_OSW.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F14B_OSW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F14B_OSW, "DCS: Operation Sandworm (F-14B) Campaign")
        Me.Button_CPN_F14B_OSW.UseVisualStyleBackColor = False
        '
        'Panel_CPN_SPIT_BWBW
        '
        Me.Panel_CPN_SPIT_BWBW.Controls.Add(Me.Button_INSTALL_CPN_SPIT_BWBW)
        Me.Panel_CPN_SPIT_BWBW.Controls.Add(Me.Button_UNINSTALL_CPN_SPIT_BWBW)
        Me.Panel_CPN_SPIT_BWBW.Controls.Add(Me.Button_MANUAL_CPN_SPIT_BWBW)
        Me.Panel_CPN_SPIT_BWBW.Controls.Add(Me.Button_SHOP_CPN_SPIT_BWBW)
        Me.Panel_CPN_SPIT_BWBW.Controls.Add(Me.MetroSetCheckBox_CPN_SPIT_BWBW)
        Me.Panel_CPN_SPIT_BWBW.Controls.Add(Me.Button_STEAM_SPIT_BWBW)
        Me.Panel_CPN_SPIT_BWBW.Controls.Add(Me.Button_CPN_SPIT_BWBW)
        Me.Panel_CPN_SPIT_BWBW.Location = New System.Drawing.Point(606, 2631)
        Me.Panel_CPN_SPIT_BWBW.Name = "Panel_CPN_SPIT_BWBW"
        Me.Panel_CPN_SPIT_BWBW.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_SPIT_BWBW.TabIndex = 1754
        Me.Panel_CPN_SPIT_BWBW.Tag = "DCS, SPIT, CHANNEL, Reflected, WW2"
        '
        'Button_INSTALL_CPN_SPIT_BWBW
        '
        Me.Button_INSTALL_CPN_SPIT_BWBW.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_SPIT_BWBW.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_SPIT_BWBW.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_SPIT_BWBW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_SPIT_BWBW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_SPIT_BWBW.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_SPIT_BWBW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_SPIT_BWBW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_SPIT_BWBW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_SPIT_BWBW.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_SPIT_BWBW.Name = "Button_INSTALL_CPN_SPIT_BWBW"
        Me.Button_INSTALL_CPN_SPIT_BWBW.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_SPIT_BWBW.TabIndex = 1588
        Me.Button_INSTALL_CPN_SPIT_BWBW.TabStop = False
        Me.Button_INSTALL_CPN_SPIT_BWBW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_SPIT_BWBW, "Install Module")
        Me.Button_INSTALL_CPN_SPIT_BWBW.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_SPIT_BWBW
        '
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_SPIT_BWBW.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.Name = "Button_UNINSTALL_CPN_SPIT_BWBW"
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.TabIndex = 1589
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.TabStop = False
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_SPIT_BWBW, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_SPIT_BWBW.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_SPIT_BWBW
        '
        Me.Button_MANUAL_CPN_SPIT_BWBW.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_SPIT_BWBW.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_SPIT_BWBW.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_SPIT_BWBW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_SPIT_BWBW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_SPIT_BWBW.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_SPIT_BWBW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_SPIT_BWBW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_SPIT_BWBW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_SPIT_BWBW.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_SPIT_BWBW.Name = "Button_MANUAL_CPN_SPIT_BWBW"
        Me.Button_MANUAL_CPN_SPIT_BWBW.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_SPIT_BWBW.TabIndex = 1590
        Me.Button_MANUAL_CPN_SPIT_BWBW.TabStop = False
        Me.Button_MANUAL_CPN_SPIT_BWBW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_SPIT_BWBW, "Module Manuals")
        Me.Button_MANUAL_CPN_SPIT_BWBW.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_SPIT_BWBW
        '
        Me.Button_SHOP_CPN_SPIT_BWBW.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_SPIT_BWBW.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_SPIT_BWBW.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_SPIT_BWBW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_SPIT_BWBW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_SPIT_BWBW.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_SPIT_BWBW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_SPIT_BWBW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_SPIT_BWBW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_SPIT_BWBW.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_SPIT_BWBW.Name = "Button_SHOP_CPN_SPIT_BWBW"
        Me.Button_SHOP_CPN_SPIT_BWBW.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_SPIT_BWBW.TabIndex = 1591
        Me.Button_SHOP_CPN_SPIT_BWBW.TabStop = False
        Me.Button_SHOP_CPN_SPIT_BWBW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_SPIT_BWBW, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_SPIT_BWBW.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_SPIT_BWBW
        '
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.Checked = False
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.Name = "MetroSetCheckBox_CPN_SPIT_BWBW"
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.TabIndex = 1587
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.TabStop = False
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_SPIT_BWBW.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_SPIT_BWBW, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_SPIT_BWBW
        '
        Me.Button_STEAM_SPIT_BWBW.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_SPIT_BWBW.BackgroundImage = CType(resources.GetObject("Button_STEAM_SPIT_BWBW.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_SPIT_BWBW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_SPIT_BWBW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_SPIT_BWBW.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_SPIT_BWBW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_SPIT_BWBW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_SPIT_BWBW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_SPIT_BWBW.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_SPIT_BWBW.Name = "Button_STEAM_SPIT_BWBW"
        Me.Button_STEAM_SPIT_BWBW.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_SPIT_BWBW.TabIndex = 1661
        Me.Button_STEAM_SPIT_BWBW.TabStop = False
        Me.Button_STEAM_SPIT_BWBW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_SPIT_BWBW, "Module Steam Shop Page")
        Me.Button_STEAM_SPIT_BWBW.UseVisualStyleBackColor = False
        '
        'Button_CPN_SPIT_BWBW
        '
        Me.Button_CPN_SPIT_BWBW.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_SPIT_BWBW.BackgroundImage = My.Resources.Resources.MODULE_CPN_SPIT_BWB
        Me.Button_CPN_SPIT_BWBW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_SPIT_BWBW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_SPIT_BWBW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_SPIT_BWBW.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_SPIT_BWBW.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_SPIT_BWBW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_SPIT_BWBW.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_SPIT_BWBW.Name = "Button_CPN_SPIT_BWBW"
        Me.Button_CPN_SPIT_BWBW.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_SPIT_BWBW.TabIndex = 1702
        Me.Button_CPN_SPIT_BWBW.TabStop = False
        Me.Button_CPN_SPIT_BWBW.Tag = "MODULE"
        Me.Button_CPN_SPIT_BWBW.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_SPIT_BWBW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_SPIT_BWBW, "DCS: Beware! Beware! (Spitfire LF Mk. IX) Campaign")
        Me.Button_CPN_SPIT_BWBW.UseVisualStyleBackColor = False
        '
        'Panel_CPN_JF17_MAD
        '
        Me.Panel_CPN_JF17_MAD.Controls.Add(Me.Button_INSTALL_CPN_JF17_MAD)
        Me.Panel_CPN_JF17_MAD.Controls.Add(Me.Button_UNINSTALL_CPN_JF17_MAD)
        Me.Panel_CPN_JF17_MAD.Controls.Add(Me.Button_MANUAL_CPN_JF17_MAD)
        Me.Panel_CPN_JF17_MAD.Controls.Add(Me.Button_SHOP_CPN_JF17_MAD)
        Me.Panel_CPN_JF17_MAD.Controls.Add(Me.MetroSetCheckBox_CPN_JF17_MAD)
        Me.Panel_CPN_JF17_MAD.Controls.Add(Me.Button_STEAM_JF17_MAD)
        Me.Panel_CPN_JF17_MAD.Controls.Add(Me.Button_CPN_JF17_MAD)
        Me.Panel_CPN_JF17_MAD.Location = New System.Drawing.Point(807, 2631)
        Me.Panel_CPN_JF17_MAD.Name = "Panel_CPN_JF17_MAD"
        Me.Panel_CPN_JF17_MAD.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_JF17_MAD.TabIndex = 1753
        Me.Panel_CPN_JF17_MAD.Tag = "DCS, JF17, GULF, StoneSky, Digital"
        '
        'Button_INSTALL_CPN_JF17_MAD
        '
        Me.Button_INSTALL_CPN_JF17_MAD.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_JF17_MAD.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_JF17_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_JF17_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_JF17_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_JF17_MAD.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_JF17_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_JF17_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_JF17_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_JF17_MAD.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_JF17_MAD.Name = "Button_INSTALL_CPN_JF17_MAD"
        Me.Button_INSTALL_CPN_JF17_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_JF17_MAD.TabIndex = 1594
        Me.Button_INSTALL_CPN_JF17_MAD.TabStop = False
        Me.Button_INSTALL_CPN_JF17_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_JF17_MAD, "Install Module")
        Me.Button_INSTALL_CPN_JF17_MAD.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_JF17_MAD
        '
        Me.Button_UNINSTALL_CPN_JF17_MAD.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_JF17_MAD.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_JF17_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_JF17_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    End Sub

End Class
