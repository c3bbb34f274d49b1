Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart35()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        '
        'Button_MANUAL_CPN_F14A_SAA
        '
        Me.Button_MANUAL_CPN_F14A_SAA.TabIndex = 1683
        Me.Button_MANUAL_CPN_F14A_SAA.TabStop = False
        Me.Button_MANUAL_CPN_F14A_SAA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F14A_SAA, "Module Manuals")
        Me.Button_MANUAL_CPN_F14A_SAA.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F14A_SAA
        '
        Me.Button_SHOP_CPN_F14A_SAA.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F14A_SAA.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F14A_SAA.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F14A_SAA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F14A_SAA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F14A_SAA.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F14A_SAA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F14A_SAA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F14A_SAA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F14A_SAA.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F14A_SAA.Name = "Button_SHOP_CPN_F14A_SAA"
        Me.Button_SHOP_CPN_F14A_SAA.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F14A_SAA.TabIndex = 1684
        Me.Button_SHOP_CPN_F14A_SAA.TabStop = False
        Me.Button_SHOP_CPN_F14A_SAA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F14A_SAA, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F14A_SAA.UseVisualStyleBackColor = False
        '
        'Button_CPN_F14A_SAA
        '
        Me.Button_CPN_F14A_SAA.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F14A_SAA.BackgroundImage = My.Resources.Resources.MODULE_CPN_F14A_SAA
        Me.Button_CPN_F14A_SAA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F14A_SAA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F14A_SAA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F14A_SAA.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F14A_SAA.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F14A_SAA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F14A_SAA.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F14A_SAA.Name = "Button_CPN_F14A_SAA"
        Me.Button_CPN_F14A_SAA.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F14A_SAA.TabIndex = 1686
        Me.Button_CPN_F14A_SAA.TabStop = False
        Me.Button_CPN_F14A_SAA.Tag = "MODULE"
        Me.Button_CPN_F14A_SAA.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F14A_SAA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F14A_SAA, "DCS: Speed and Angels (F-14A) Campaign")
        Me.Button_CPN_F14A_SAA.UseVisualStyleBackColor = False
        '
        'Panel_CPN_MOS_VFV
        '
        Me.Panel_CPN_MOS_VFV.Controls.Add(Me.Button_INSTALL_CPN_MOS_VFV)
        Me.Panel_CPN_MOS_VFV.Controls.Add(Me.Button_STEAM_CPN_MOS_VFV)
        Me.Panel_CPN_MOS_VFV.Controls.Add(Me.Button_UNINSTALL_CPN_MOS_VFV)
        Me.Panel_CPN_MOS_VFV.Controls.Add(Me.MetroSetCheckBox_CPN_MOS_VFV)
        Me.Panel_CPN_MOS_VFV.Controls.Add(Me.Button_MANUAL_CPN_MOS_VFV)
        Me.Panel_CPN_MOS_VFV.Controls.Add(Me.Button_SHOP_CPN_MOS_VFV)
        Me.Panel_CPN_MOS_VFV.Controls.Add(Me.Button_CPN_MOS_VFV)
        Me.Panel_CPN_MOS_VFV.Location = New System.Drawing.Point(606, 2923)
        Me.Panel_CPN_MOS_VFV.Name = "Panel_CPN_MOS_VFV"
        Me.Panel_CPN_MOS_VFV.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_MOS_VFV.TabIndex = 1802
        Me.Panel_CPN_MOS_VFV.Tag = "DCS, MOSQUITO, CHANNEL, Reflected, WW2"
        '
        'Button_INSTALL_CPN_MOS_VFV
        '
        Me.Button_INSTALL_CPN_MOS_VFV.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_MOS_VFV.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_MOS_VFV.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_MOS_VFV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_MOS_VFV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_MOS_VFV.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_MOS_VFV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_MOS_VFV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_MOS_VFV.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_MOS_VFV.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_MOS_VFV.Name = "Button_INSTALL_CPN_MOS_VFV"
        Me.Button_INSTALL_CPN_MOS_VFV.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_MOS_VFV.TabIndex = 1681
        Me.Button_INSTALL_CPN_MOS_VFV.TabStop = False
        Me.Button_INSTALL_CPN_MOS_VFV.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_MOS_VFV, "Install Module")
        Me.Button_INSTALL_CPN_MOS_VFV.UseVisualStyleBackColor = False
        '
        'Button_STEAM_CPN_MOS_VFV
        '
        Me.Button_STEAM_CPN_MOS_VFV.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_CPN_MOS_VFV.BackgroundImage = CType(resources.GetObject("Button_STEAM_CPN_MOS_VFV.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_CPN_MOS_VFV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_CPN_MOS_VFV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_CPN_MOS_VFV.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_CPN_MOS_VFV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_CPN_MOS_VFV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_CPN_MOS_VFV.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_CPN_MOS_VFV.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_CPN_MOS_VFV.Name = "Button_STEAM_CPN_MOS_VFV"
        Me.Button_STEAM_CPN_MOS_VFV.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_CPN_MOS_VFV.TabIndex = 1685
        Me.Button_STEAM_CPN_MOS_VFV.TabStop = False
        Me.Button_STEAM_CPN_MOS_VFV.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_CPN_MOS_VFV, "Module Steam Shop Page")
        Me.Button_STEAM_CPN_MOS_VFV.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_MOS_VFV
        '
        Me.Button_UNINSTALL_CPN_MOS_VFV.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_MOS_VFV.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_MOS_VFV.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_MOS_VFV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_MOS_VFV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_MOS_VFV.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_MOS_VFV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_MOS_VFV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_MOS_VFV.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_MOS_VFV.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_MOS_VFV.Name = "Button_UNINSTALL_CPN_MOS_VFV"
        Me.Button_UNINSTALL_CPN_MOS_VFV.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_MOS_VFV.TabIndex = 1682
        Me.Button_UNINSTALL_CPN_MOS_VFV.TabStop = False
        Me.Button_UNINSTALL_CPN_MOS_VFV.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_MOS_VFV, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_MOS_VFV.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_MOS_VFV
        '
        Me.MetroSetCheckBox_CPN_MOS_VFV.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_MOS_VFV.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_MOS_VFV.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MOS_VFV.Checked = False
        Me.MetroSetCheckBox_CPN_MOS_VFV.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MOS_VFV.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_MOS_VFV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_MOS_VFV.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MOS_VFV.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_MOS_VFV.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_MOS_VFV.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_MOS_VFV.Name = "MetroSetCheckBox_CPN_MOS_VFV"
        Me.MetroSetCheckBox_CPN_MOS_VFV.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_MOS_VFV.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_MOS_VFV.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_MOS_VFV.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_MOS_VFV.TabIndex = 1680
        Me.MetroSetCheckBox_CPN_MOS_VFV.TabStop = False
        Me.MetroSetCheckBox_CPN_MOS_VFV.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_MOS_VFV.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_MOS_VFV, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_MANUAL_CPN_MOS_VFV
        '
        Me.Button_MANUAL_CPN_MOS_VFV.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_MOS_VFV.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_MOS_VFV.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_MOS_VFV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_MOS_VFV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_MOS_VFV.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_MOS_VFV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_MOS_VFV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_MOS_VFV.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_MOS_VFV.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_MOS_VFV.Name = "Button_MANUAL_CPN_MOS_VFV"
        Me.Button_MANUAL_CPN_MOS_VFV.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_MOS_VFV.TabIndex = 1683
        Me.Button_MANUAL_CPN_MOS_VFV.TabStop = False
        Me.Button_MANUAL_CPN_MOS_VFV.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_MOS_VFV, "Module Manuals")
        Me.Button_MANUAL_CPN_MOS_VFV.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_MOS_VFV
        '
        Me.Button_SHOP_CPN_MOS_VFV.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_MOS_VFV.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_MOS_VFV.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_MOS_VFV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_MOS_VFV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_MOS_VFV.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_MOS_VFV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_MOS_VFV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_MOS_VFV.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_MOS_VFV.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_MOS_VFV.Name = "Button_SHOP_CPN_MOS_VFV"
        Me.Button_SHOP_CPN_MOS_VFV.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_MOS_VFV.TabIndex = 1684
        Me.Button_SHOP_CPN_MOS_VFV.TabStop = False
        Me.Button_SHOP_CPN_MOS_VFV.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_MOS_VFV, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_MOS_VFV.UseVisualStyleBackColor = False
        '
        'Button_CPN_MOS_VFV
        '
        Me.Button_CPN_MOS_VFV.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_MOS_VFV.BackgroundImage = My.Resources.Resources.MODULE_CPN_MOS_VFV
        Me.Button_CPN_MOS_VFV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_MOS_VFV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_MOS_VFV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_MOS_VFV.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_MOS_VFV.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_MOS_VFV.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_MOS_VFV.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_MOS_VFV.Name = "Button_CPN_MOS_VFV"
        Me.Button_CPN_MOS_VFV.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_MOS_VFV.TabIndex = 1686
        Me.Button_CPN_MOS_VFV.TabStop = False
        Me.Button_CPN_MOS_VFV.Tag = "MODULE"
        Me.Button_CPN_MOS_VFV.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_MOS_VFV.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_MOS_VFV, "DCS: V For Victory (Mosquito FB Mk. VI) Campaign")
        Me.Button_CPN_MOS_VFV.UseVisualStyleBackColor = False
        '
        'Panel_CPN_AV8B_TKC
        '
        Me.Panel_CPN_AV8B_TKC.Controls.Add(Me.Button_INSTALL_CPN_AV8B_TKC)
        Me.Panel_CPN_AV8B_TKC.Controls.Add(Me.Button_STEAM_CPN_AV8B_TKC)
        Me.Panel_CPN_AV8B_TKC.Controls.Add(Me.Button_UNINSTALL_CPN_AV8B_TKC)
        Me.Panel_CPN_AV8B_TKC.Controls.Add(Me.MetroSetCheckBox_CPN_AV8B_TKC)
        Me.Panel_CPN_AV8B_TKC.Controls.Add(Me.Button_MANUAL_CPN_AV8B_TKC)
        Me.Panel_CPN_AV8B_TKC.Controls.Add(Me.Button_SHOP_CPN_AV8B_TKC)
        Me.Panel_CPN_AV8B_TKC.Controls.Add(Me.Button_CPN_AV8B_TKC)
        Me.Panel_CPN_AV8B_TKC.Location = New System.Drawing.Point(807, 2923)
        Me.Panel_CPN_AV8B_TKC.Name = "Panel_CPN_AV8B_TKC"
        Me.Panel_CPN_AV8B_TKC.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_AV8B_TKC.TabIndex = 1803
        Me.Panel_CPN_AV8B_TKC.Tag = "DCS, AV8B, GULF, GroundPounder, Digital"
        '
        'Button_INSTALL_CPN_AV8B_TKC
        '
        Me.Button_INSTALL_CPN_AV8B_TKC.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_AV8B_TKC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_AV8B_TKC.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_AV8B_TKC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_AV8B_TKC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_AV8B_TKC.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_AV8B_TKC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_AV8B_TKC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_AV8B_TKC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_AV8B_TKC.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_AV8B_TKC.Name = "Button_INSTALL_CPN_AV8B_TKC"
        Me.Button_INSTALL_CPN_AV8B_TKC.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_AV8B_TKC.TabIndex = 1681
        Me.Button_INSTALL_CPN_AV8B_TKC.TabStop = False
        Me.Button_INSTALL_CPN_AV8B_TKC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_AV8B_TKC, "Install Module")
        Me.Button_INSTALL_CPN_AV8B_TKC.UseVisualStyleBackColor = False
        '
        'Button_STEAM_CPN_AV8B_TKC
        '
        Me.Button_STEAM_CPN_AV8B_TKC.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_CPN_AV8B_TKC.BackgroundImage = CType(resources.GetObject("Button_STEAM_CPN_AV8B_TKC.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_CPN_AV8B_TKC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_CPN_AV8B_TKC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_CPN_AV8B_TKC.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_CPN_AV8B_TKC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_CPN_AV8B_TKC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_CPN_AV8B_TKC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_CPN_AV8B_TKC.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_CPN_AV8B_TKC.Name = "Button_STEAM_CPN_AV8B_TKC"
        Me.Button_STEAM_CPN_AV8B_TKC.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_CPN_AV8B_TKC.TabIndex = 1685
        Me.Button_STEAM_CPN_AV8B_TKC.TabStop = False
        Me.Button_STEAM_CPN_AV8B_TKC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_CPN_AV8B_TKC, "Module Steam Shop Page")
        Me.Button_STEAM_CPN_AV8B_TKC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_AV8B_TKC
        '
        Me.Button_UNINSTALL_CPN_AV8B_TKC.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_AV8B_TKC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_AV8B_TKC.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_AV8B_TKC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_AV8B_TKC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_AV8B_TKC.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_AV8B_TKC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_AV8B_TKC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_AV8B_TKC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_AV8B_TKC.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_AV8B_TKC.Name = "Button_UNINSTALL_CPN_AV8B_TKC"
        Me.Button_UNINSTALL_CPN_AV8B_TKC.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_AV8B_TKC.TabIndex = 1682
        Me.Button_UNINSTALL_CPN_AV8B_TKC.TabStop = False
        Me.Button_UNINSTALL_CPN_AV8B_TKC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_AV8B_TKC, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_AV8B_TKC.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_AV8B_TKC
        '
        Me.MetroSetCheckBox_CPN_AV8B_TKC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_AV8B_TKC.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_AV8B_TKC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AV8B_TKC.Checked = False
        Me.MetroSetCheckBox_CPN_AV8B_TKC.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AV8B_TKC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_AV8B_TKC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_AV8B_TKC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AV8B_TKC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_AV8B_TKC.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_AV8B_TKC.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_AV8B_TKC.Name = "MetroSetCheckBox_CPN_AV8B_TKC"
        Me.MetroSetCheckBox_CPN_AV8B_TKC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_AV8B_TKC.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_AV8B_TKC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_AV8B_TKC.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_AV8B_TKC.TabIndex = 1680
        Me.MetroSetCheckBox_CPN_AV8B_TKC.TabStop = False
        Me.MetroSetCheckBox_CPN_AV8B_TKC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_AV8B_TKC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_AV8B_TKC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_MANUAL_CPN_AV8B_TKC
        '
        Me.Button_MANUAL_CPN_AV8B_TKC.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_AV8B_TKC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_AV8B_TKC.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_AV8B_TKC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_AV8B_TKC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_AV8B_TKC.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_AV8B_TKC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_AV8B_TKC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_AV8B_TKC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_AV8B_TKC.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_AV8B_TKC.Name = "Button_MANUAL_CPN_AV8B_TKC"
        Me.Button_MANUAL_CPN_AV8B_TKC.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_AV8B_TKC.TabIndex = 1683
        Me.Button_MANUAL_CPN_AV8B_TKC.TabStop = False
        Me.Button_MANUAL_CPN_AV8B_TKC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_AV8B_TKC, "Module Manuals")
        Me.Button_MANUAL_CPN_AV8B_TKC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_AV8B_TKC
        '
        Me.Button_SHOP_CPN_AV8B_TKC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_AV8B_TKC.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_AV8B_TKC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_AV8B_TKC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_AV8B_TKC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_AV8B_TKC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_AV8B_TKC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_AV8B_TKC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_AV8B_TKC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_AV8B_TKC.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_AV8B_TKC.Name = "Button_SHOP_CPN_AV8B_TKC"
        Me.Button_SHOP_CPN_AV8B_TKC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_AV8B_TKC.TabIndex = 1684
        Me.Button_SHOP_CPN_AV8B_TKC.TabStop = False
        Me.Button_SHOP_CPN_AV8B_TKC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_AV8B_TKC, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_AV8B_TKC.UseVisualStyleBackColor = False
        '
        'Button_CPN_AV8B_TKC
        '
        Me.Button_CPN_AV8B_TKC.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_AV8B_TKC.BackgroundImage = My.Resources.Resources.MODULE_CPN_AV8B_TKC
        Me.Button_CPN_AV8B_TKC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_AV8B_TKC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_AV8B_TKC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_AV8B_TKC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_AV8B_TKC.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_AV8B_TKC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_AV8B_TKC.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_AV8B_TKC.Name = "Button_CPN_AV8B_TKC"
        Me.Button_CPN_AV8B_TKC.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_AV8B_TKC.TabIndex = 1686
        Me.Button_CPN_AV8B_TKC.TabStop = False
        Me.Button_CPN_AV8B_TKC.Tag = "MODULE"
        Me.Button_CPN_AV8B_TKC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_AV8B_TKC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_AV8B_TKC, "DCS: The Kerman (AV-8B) Campaign")
        Me.Button_CPN_AV8B_TKC.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F18_IRC
        '
        Me.Panel_CPN_F18_IRC.Controls.Add(Me.Button_INSTALL_CPN_F18C_IRC)
        Me.Panel_CPN_F18_IRC.Controls.Add(Me.Button_STEAM_CPN_F18C_IRC)
        Me.Panel_CPN_F18_IRC.Controls.Add(Me.Button_UNINSTALL_CPN_F18C_IRC)
        Me.Panel_CPN_F18_IRC.Controls.Add(Me.MetroSetCheckBox_CPN_F18C_IRC)
        Me.Panel_CPN_F18_IRC.Controls.Add(Me.Button_MANUAL_CPN_F18C_IRC)
        Me.Panel_CPN_F18_IRC.Controls.Add(Me.Button_SHOP_CPN_F18C_IRC)
        Me.Panel_CPN_F18_IRC.Controls.Add(Me.Button_CPN_F18C_IRC)
        Me.Panel_CPN_F18_IRC.Location = New System.Drawing.Point(1008, 2923)
        Me.Panel_CPN_F18_IRC.Name = "Panel_CPN_F18_IRC"
        Me.Panel_CPN_F18_IRC.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F18_IRC.TabIndex = 1804
        Me.Panel_CPN_F18_IRC.Tag = "DCS, F18C, SYRIA, LOOKINGGLASS, Digital"
        '
        'Button_INSTALL_CPN_F18C_IRC
        '
        Me.Button_INSTALL_CPN_F18C_IRC.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F18C_IRC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F18C_IRC.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F18C_IRC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F18C_IRC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F18C_IRC.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F18C_IRC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F18C_IRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F18C_IRC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F18C_IRC.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F18C_IRC.Name = "Button_INSTALL_CPN_F18C_IRC"
        Me.Button_INSTALL_CPN_F18C_IRC.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F18C_IRC.TabIndex = 1681
        Me.Button_INSTALL_CPN_F18C_IRC.TabStop = False
        Me.Button_INSTALL_CPN_F18C_IRC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F18C_IRC, "Install Module")
        Me.Button_INSTALL_CPN_F18C_IRC.UseVisualStyleBackColor = False
        '
        'Button_STEAM_CPN_F18C_IRC
        '
        Me.Button_STEAM_CPN_F18C_IRC.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_CPN_F18C_IRC.BackgroundImage = CType(resources.GetObject("Button_STEAM_CPN_F18C_IRC.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_CPN_F18C_IRC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_CPN_F18C_IRC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_CPN_F18C_IRC.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_CPN_F18C_IRC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_CPN_F18C_IRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_CPN_F18C_IRC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_CPN_F18C_IRC.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_CPN_F18C_IRC.Name = "Button_STEAM_CPN_F18C_IRC"
        Me.Button_STEAM_CPN_F18C_IRC.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_CPN_F18C_IRC.TabIndex = 1685
        Me.Button_STEAM_CPN_F18C_IRC.TabStop = False
        Me.Button_STEAM_CPN_F18C_IRC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_CPN_F18C_IRC, "Module Steam Shop Page")
        Me.Button_STEAM_CPN_F18C_IRC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F18C_IRC
        '
        Me.Button_UNINSTALL_CPN_F18C_IRC.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F18C_IRC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F18C_IRC.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F18C_IRC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F18C_IRC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F18C_IRC.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F18C_IRC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F18C_IRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F18C_IRC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F18C_IRC.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F18C_IRC.Name = "Button_UNINSTALL_CPN_F18C_IRC"
        Me.Button_UNINSTALL_CPN_F18C_IRC.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F18C_IRC.TabIndex = 1682
        Me.Button_UNINSTALL_CPN_F18C_IRC.TabStop = False
        Me.Button_UNINSTALL_CPN_F18C_IRC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F18C_IRC, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F18C_IRC.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F18C_IRC
        '
        Me.MetroSetCheckBox_CPN_F18C_IRC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F18C_IRC.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F18C_IRC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_IRC.Checked = False
        Me.MetroSetCheckBox_CPN_F18C_IRC.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_IRC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F18C_IRC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F18C_IRC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_IRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F18C_IRC.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F18C_IRC.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F18C_IRC.Name = "MetroSetCheckBox_CPN_F18C_IRC"
        Me.MetroSetCheckBox_CPN_F18C_IRC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F18C_IRC.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F18C_IRC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F18C_IRC.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F18C_IRC.TabIndex = 1680
        Me.MetroSetCheckBox_CPN_F18C_IRC.TabStop = False
        Me.MetroSetCheckBox_CPN_F18C_IRC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F18C_IRC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F18C_IRC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_MANUAL_CPN_F18C_IRC
        '
        Me.Button_MANUAL_CPN_F18C_IRC.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F18C_IRC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F18C_IRC.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F18C_IRC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F18C_IRC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F18C_IRC.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F18C_IRC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F18C_IRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F18C_IRC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F18C_IRC.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F18C_IRC.Name = "Button_MANUAL_CPN_F18C_IRC"
        Me.Button_MANUAL_CPN_F18C_IRC.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F18C_IRC.TabIndex = 1683
        Me.Button_MANUAL_CPN_F18C_IRC.TabStop = False
        Me.Button_MANUAL_CPN_F18C_IRC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F18C_IRC, "Module Manuals")
        Me.Button_MANUAL_CPN_F18C_IRC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F18C_IRC
        '
        Me.Button_SHOP_CPN_F18C_IRC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F18C_IRC.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F18C_IRC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F18C_IRC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F18C_IRC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F18C_IRC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F18C_IRC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F18C_IRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F18C_IRC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F18C_IRC.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F18C_IRC.Name = "Button_SHOP_CPN_F18C_IRC"
        Me.Button_SHOP_CPN_F18C_IRC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F18C_IRC.TabIndex = 1684
        Me.Button_SHOP_CPN_F18C_IRC.TabStop = False
        Me.Button_SHOP_CPN_F18C_IRC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F18C_IRC, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F18C_IRC.UseVisualStyleBackColor = False
        '
        'Button_CPN_F18C_IRC
        '
        Me.Button_CPN_F18C_IRC.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F18C_IRC.BackgroundImage = My.Resources.Resources.MODULE_CPN_F18C_IRC
        Me.Button_CPN_F18C_IRC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F18C_IRC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F18C_IRC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F18C_IRC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F18C_IRC.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F18C_IRC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F18C_IRC.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F18C_IRC.Name = "Button_CPN_F18C_IRC"
        Me.Button_CPN_F18C_IRC.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F18C_IRC.TabIndex = 1686
        Me.Button_CPN_F18C_IRC.TabStop = False
        Me.Button_CPN_F18C_IRC.Tag = "MODULE"
        Me.Button_CPN_F18C_IRC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F18C_IRC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F18C_IRC, "DCS: Inherent Resolve (F/A-18C) Campaign")
        Me.Button_CPN_F18C_IRC.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F18C_FS
        '
        Me.Panel_CPN_F18C_FS.Controls.Add(Me.Button_INSTALL_CPN_F18C_FS)
        Me.Panel_CPN_F18C_FS.Controls.Add(Me.Button_UNINSTALL_CPN_F18C_FS)
        Me.Panel_CPN_F18C_FS.Controls.Add(Me.Button_MANUAL_CPN_F18C_FS)
        Me.Panel_CPN_F18C_FS.Controls.Add(Me.Button_SHOP_CPN_F18C_FS)
        Me.Panel_CPN_F18C_FS.Controls.Add(Me.MetroSetCheckBox_CPN_F18C_FS)
        Me.Panel_CPN_F18C_FS.Controls.Add(Me.Button_STEAM_CPN_F18C_FS)
        Me.Panel_CPN_F18C_FS.Controls.Add(Me.Button_CPN_F18C_FS)
        Me.Panel_CPN_F18C_FS.Location = New System.Drawing.Point(3, 3215)
        Me.Panel_CPN_F18C_FS.Name = "Panel_CPN_F18C_FS"
        Me.Panel_CPN_F18C_FS.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F18C_FS.TabIndex = 1805
        Me.Panel_CPN_F18C_FS.Tag = "DCS, F18C, GULF, Sandman, Digital"
        '
        'Button_INSTALL_CPN_F18C_FS
        '
        Me.Button_INSTALL_CPN_F18C_FS.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F18C_FS.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F18C_FS.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F18C_FS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F18C_FS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F18C_FS.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F18C_FS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F18C_FS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F18C_FS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F18C_FS.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F18C_FS.Name = "Button_INSTALL_CPN_F18C_FS"
        Me.Button_INSTALL_CPN_F18C_FS.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F18C_FS.TabIndex = 1582
        Me.Button_INSTALL_CPN_F18C_FS.TabStop = False
        Me.Button_INSTALL_CPN_F18C_FS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F18C_FS, "Install Module")
        Me.Button_INSTALL_CPN_F18C_FS.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F18C_FS
        '
        Me.Button_UNINSTALL_CPN_F18C_FS.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F18C_FS.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F18C_FS.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F18C_FS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F18C_FS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F18C_FS.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F18C_FS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F18C_FS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F18C_FS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F18C_FS.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F18C_FS.Name = "Button_UNINSTALL_CPN_F18C_FS"
        Me.Button_UNINSTALL_CPN_F18C_FS.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F18C_FS.TabIndex = 1583
        Me.Button_UNINSTALL_CPN_F18C_FS.TabStop = False
        Me.Button_UNINSTALL_CPN_F18C_FS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F18C_FS, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F18C_FS.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F18C_FS
        '
        Me.Button_MANUAL_CPN_F18C_FS.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F18C_FS.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F18C_FS.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F18C_FS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F18C_FS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F18C_FS.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F18C_FS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F18C_FS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F18C_FS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F18C_FS.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F18C_FS.Name = "Button_MANUAL_CPN_F18C_FS"
        Me.Button_MANUAL_CPN_F18C_FS.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F18C_FS.TabIndex = 1584
        Me.Button_MANUAL_CPN_F18C_FS.TabStop = False
        Me.Button_MANUAL_CPN_F18C_FS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F18C_FS, "Module Manuals")
        Me.Button_MANUAL_CPN_F18C_FS.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F18C_FS
        '
        Me.Button_SHOP_CPN_F18C_FS.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F18C_FS.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F18C_FS.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F18C_FS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F18C_FS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F18C_FS.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F18C_FS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F18C_FS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F18C_FS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F18C_FS.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F18C_FS.Name = "Button_SHOP_CPN_F18C_FS"
        Me.Button_SHOP_CPN_F18C_FS.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F18C_FS.TabIndex = 1585
        Me.Button_SHOP_CPN_F18C_FS.TabStop = False
        Me.Button_SHOP_CPN_F18C_FS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F18C_FS, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F18C_FS.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F18C_FS
        '
        Me.MetroSetCheckBox_CPN_F18C_FS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F18C_FS.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F18C_FS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_FS.Checked = False
        Me.MetroSetCheckBox_CPN_F18C_FS.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_FS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F18C_FS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F18C_FS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_FS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F18C_FS.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F18C_FS.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F18C_FS.Name = "MetroSetCheckBox_CPN_F18C_FS"
        Me.MetroSetCheckBox_CPN_F18C_FS.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F18C_FS.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F18C_FS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F18C_FS.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F18C_FS.TabIndex = 1581
        Me.MetroSetCheckBox_CPN_F18C_FS.TabStop = False
        Me.MetroSetCheckBox_CPN_F18C_FS.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F18C_FS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F18C_FS, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_CPN_F18C_FS
        '
        Me.Button_STEAM_CPN_F18C_FS.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_CPN_F18C_FS.BackgroundImage = CType(resources.GetObject("Button_STEAM_CPN_F18C_FS.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_CPN_F18C_FS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_CPN_F18C_FS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_CPN_F18C_FS.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_CPN_F18C_FS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_CPN_F18C_FS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_CPN_F18C_FS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_CPN_F18C_FS.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_CPN_F18C_FS.Name = "Button_STEAM_CPN_F18C_FS"
        Me.Button_STEAM_CPN_F18C_FS.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_CPN_F18C_FS.TabIndex = 1660
        Me.Button_STEAM_CPN_F18C_FS.TabStop = False
        Me.Button_STEAM_CPN_F18C_FS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_CPN_F18C_FS, "Module Steam Shop Page")
        Me.Button_STEAM_CPN_F18C_FS.UseVisualStyleBackColor = False
        '
        'Button_CPN_F18C_FS
        '
        Me.Button_CPN_F18C_FS.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F18C_FS.BackgroundImage = My.Resources.Resources.MODULE_CPN_F18C_FS
        Me.Button_CPN_F18C_FS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F18C_FS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F18C_FS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F18C_FS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F18C_FS.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F18C_FS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F18C_FS.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F18C_FS.Name = "Button_CPN_F18C_FS"
        Me.Button_CPN_F18C_FS.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F18C_FS.TabIndex = 1703
        Me.Button_CPN_F18C_FS.TabStop = False
        Me.Button_CPN_F18C_FS.Tag = "MODULE"
        Me.Button_CPN_F18C_FS.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F18C_FS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F18C_FS, "DCS: Flaming Sunrise (F/A-18C) Campaign")
        Me.Button_CPN_F18C_FS.UseVisualStyleBackColor = False
        '
        'Panel_CPN_UH1H_TLS
        '
        Me.Panel_CPN_UH1H_TLS.Controls.Add(Me.Button_INSTALL_CPN_UH1H_TLS)
        Me.Panel_CPN_UH1H_TLS.Controls.Add(Me.Button_UNINSTALL_CPN_UH1H_TLS)
        Me.Panel_CPN_UH1H_TLS.Controls.Add(Me.Button_MANUAL_CPN_UH1H_TLS)
        Me.Panel_CPN_UH1H_TLS.Controls.Add(Me.Button_SHOP_CPN_UH1H_TLS)
        Me.Panel_CPN_UH1H_TLS.Controls.Add(Me.MetroSetCheckBox_CPN_UH1H_TLS)
        Me.Panel_CPN_UH1H_TLS.Controls.Add(Me.Button_STEAM_CPN_UH1H_TLS)
        Me.Panel_CPN_UH1H_TLS.Controls.Add(Me.Button_CPN_UH1H_TLS)
        Me.Panel_CPN_UH1H_TLS.Location = New System.Drawing.Point(204, 3215)
        Me.Panel_CPN_UH1H_TLS.Name = "Panel_CPN_UH1H_TLS"
        Me.Panel_CPN_UH1H_TLS.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_UH1H_TLS.TabIndex = 1806
        Me.Panel_CPN_UH1H_TLS.Tag = "DCS, UH1H, CAUCASUS, Sorelro, PostWar"
        '
        'Button_INSTALL_CPN_UH1H_TLS
        '
        Me.Button_INSTALL_CPN_UH1H_TLS.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_UH1H_TLS.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_UH1H_TLS.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_UH1H_TLS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_UH1H_TLS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_UH1H_TLS.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_UH1H_TLS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_UH1H_TLS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_UH1H_TLS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_UH1H_TLS.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_UH1H_TLS.Name = "Button_INSTALL_CPN_UH1H_TLS"
        Me.Button_INSTALL_CPN_UH1H_TLS.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_UH1H_TLS.TabIndex = 1582
        Me.Button_INSTALL_CPN_UH1H_TLS.TabStop = False
        Me.Button_INSTALL_CPN_UH1H_TLS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_UH1H_TLS, "Install Module")
        Me.Button_INSTALL_CPN_UH1H_TLS.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_UH1H_TLS
        '
        Me.Button_UNINSTALL_CPN_UH1H_TLS.BackColor = System.Drawing.Color.White
    End Sub
End Class
