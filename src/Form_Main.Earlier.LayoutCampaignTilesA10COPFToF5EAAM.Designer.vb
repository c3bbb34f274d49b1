Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'Обязательный метод для поддержки конструктора - не изменяйте
    'содержимое данного метода при помощи редактора кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        '
        'MetroSetCheckBox_CPN_A10C_OPF
        '
        Me.MetroSetCheckBox_CPN_A10C_OPF.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_A10C_OPF.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_A10C_OPF.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_A10C_OPF.Name = "MetroSetCheckBox_CPN_A10C_OPF"
        Me.MetroSetCheckBox_CPN_A10C_OPF.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_A10C_OPF.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_A10C_OPF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_A10C_OPF.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_A10C_OPF.TabIndex = 1293
        Me.MetroSetCheckBox_CPN_A10C_OPF.TabStop = False
        Me.MetroSetCheckBox_CPN_A10C_OPF.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_A10C_OPF.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_A10C_OPF, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_A10C_OPF
        '
        Me.Button_STEAM_A10C_OPF.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_A10C_OPF.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10C_OPF.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_A10C_OPF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_A10C_OPF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_A10C_OPF.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_A10C_OPF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_A10C_OPF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_A10C_OPF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_A10C_OPF.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_A10C_OPF.Name = "Button_STEAM_A10C_OPF"
        Me.Button_STEAM_A10C_OPF.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_A10C_OPF.TabIndex = 1612
        Me.Button_STEAM_A10C_OPF.TabStop = False
        Me.Button_STEAM_A10C_OPF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_A10C_OPF, "Module Steam Shop Page")
        Me.Button_STEAM_A10C_OPF.UseVisualStyleBackColor = False
        '
        'Button_CPN_A10C_OPF
        '
        Me.Button_CPN_A10C_OPF.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_A10C_OPF.BackgroundImage = My.Resources.Resources.MODULE_CPN_A10C_OPF
        Me.Button_CPN_A10C_OPF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_A10C_OPF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_A10C_OPF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_A10C_OPF.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_A10C_OPF.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_A10C_OPF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_A10C_OPF.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_A10C_OPF.Name = "Button_CPN_A10C_OPF"
        Me.Button_CPN_A10C_OPF.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_A10C_OPF.TabIndex = 1698
        Me.Button_CPN_A10C_OPF.TabStop = False
        Me.Button_CPN_A10C_OPF.Tag = "MODULE"
        Me.Button_CPN_A10C_OPF.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_A10C_OPF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_A10C_OPF, "DCS: Operation Piercing Fury (A-10C) Campaign")
        Me.Button_CPN_A10C_OPF.UseVisualStyleBackColor = False
        '
        'Panel_CPN_A10C_AFT
        '
        Me.Panel_CPN_A10C_AFT.Controls.Add(Me.Button_INSTALL_CPN_A10C_AFT)
        Me.Panel_CPN_A10C_AFT.Controls.Add(Me.Button_UNINSTALL_CPN_A10C_AFT)
        Me.Panel_CPN_A10C_AFT.Controls.Add(Me.Button_MANUAL_CPN_A10C_AFT)
        Me.Panel_CPN_A10C_AFT.Controls.Add(Me.Button_SHOP_CPN_A10C_AFT)
        Me.Panel_CPN_A10C_AFT.Controls.Add(Me.MetroSetCheckBox_CPN_A10C_AFT)
        Me.Panel_CPN_A10C_AFT.Controls.Add(Me.Button_STEAM_A10C_AFT)
        Me.Panel_CPN_A10C_AFT.Controls.Add(Me.Button_CPN_A10C_AFT)
        Me.Panel_CPN_A10C_AFT.Location = New System.Drawing.Point(606, 295)
        Me.Panel_CPN_A10C_AFT.Name = "Panel_CPN_A10C_AFT"
        Me.Panel_CPN_A10C_AFT.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_A10C_AFT.TabIndex = 1792
        Me.Panel_CPN_A10C_AFT.Tag = "DCS, A10C, CAUCASUS, MapleFlag, Digital"
        '
        'Button_INSTALL_CPN_A10C_AFT
        '
        Me.Button_INSTALL_CPN_A10C_AFT.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_A10C_AFT.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_A10C_AFT.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_A10C_AFT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_A10C_AFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_A10C_AFT.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_A10C_AFT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_A10C_AFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_A10C_AFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_A10C_AFT.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_A10C_AFT.Name = "Button_INSTALL_CPN_A10C_AFT"
        Me.Button_INSTALL_CPN_A10C_AFT.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_A10C_AFT.TabIndex = 1300
        Me.Button_INSTALL_CPN_A10C_AFT.TabStop = False
        Me.Button_INSTALL_CPN_A10C_AFT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_A10C_AFT, "Install Module")
        Me.Button_INSTALL_CPN_A10C_AFT.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_A10C_AFT
        '
        Me.Button_UNINSTALL_CPN_A10C_AFT.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_A10C_AFT.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_A10C_AFT.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_A10C_AFT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_A10C_AFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_A10C_AFT.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_A10C_AFT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_A10C_AFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_A10C_AFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_A10C_AFT.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_A10C_AFT.Name = "Button_UNINSTALL_CPN_A10C_AFT"
        Me.Button_UNINSTALL_CPN_A10C_AFT.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_A10C_AFT.TabIndex = 1301
        Me.Button_UNINSTALL_CPN_A10C_AFT.TabStop = False
        Me.Button_UNINSTALL_CPN_A10C_AFT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_A10C_AFT, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_A10C_AFT.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_A10C_AFT
        '
        Me.Button_MANUAL_CPN_A10C_AFT.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_A10C_AFT.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_A10C_AFT.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_A10C_AFT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_A10C_AFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_A10C_AFT.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_A10C_AFT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_A10C_AFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_A10C_AFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_A10C_AFT.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_A10C_AFT.Name = "Button_MANUAL_CPN_A10C_AFT"
        Me.Button_MANUAL_CPN_A10C_AFT.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_A10C_AFT.TabIndex = 1302
        Me.Button_MANUAL_CPN_A10C_AFT.TabStop = False
        Me.Button_MANUAL_CPN_A10C_AFT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_A10C_AFT, "Module Manuals")
        Me.Button_MANUAL_CPN_A10C_AFT.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_A10C_AFT
        '
        Me.Button_SHOP_CPN_A10C_AFT.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_A10C_AFT.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_A10C_AFT.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_A10C_AFT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_A10C_AFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_A10C_AFT.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_A10C_AFT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_A10C_AFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_A10C_AFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_A10C_AFT.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_A10C_AFT.Name = "Button_SHOP_CPN_A10C_AFT"
        Me.Button_SHOP_CPN_A10C_AFT.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_A10C_AFT.TabIndex = 1303
        Me.Button_SHOP_CPN_A10C_AFT.TabStop = False
        Me.Button_SHOP_CPN_A10C_AFT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_A10C_AFT, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_A10C_AFT.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_A10C_AFT
        '
        Me.MetroSetCheckBox_CPN_A10C_AFT.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_A10C_AFT.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_A10C_AFT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_AFT.Checked = False
        Me.MetroSetCheckBox_CPN_A10C_AFT.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_AFT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_A10C_AFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_A10C_AFT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_AFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_A10C_AFT.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_A10C_AFT.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_A10C_AFT.Name = "MetroSetCheckBox_CPN_A10C_AFT"
        Me.MetroSetCheckBox_CPN_A10C_AFT.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_A10C_AFT.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_A10C_AFT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_A10C_AFT.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_A10C_AFT.TabIndex = 1299
        Me.MetroSetCheckBox_CPN_A10C_AFT.TabStop = False
        Me.MetroSetCheckBox_CPN_A10C_AFT.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_A10C_AFT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_A10C_AFT, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_A10C_AFT
        '
        Me.Button_STEAM_A10C_AFT.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_A10C_AFT.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10C_AFT.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_A10C_AFT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_A10C_AFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_A10C_AFT.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_A10C_AFT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_A10C_AFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_A10C_AFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_A10C_AFT.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_A10C_AFT.Name = "Button_STEAM_A10C_AFT"
        Me.Button_STEAM_A10C_AFT.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_A10C_AFT.TabIndex = 1613
        Me.Button_STEAM_A10C_AFT.TabStop = False
        Me.Button_STEAM_A10C_AFT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_A10C_AFT, "Module Steam Shop Page")
        Me.Button_STEAM_A10C_AFT.UseVisualStyleBackColor = False
        '
        'Button_CPN_A10C_AFT
        '
        Me.Button_CPN_A10C_AFT.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_A10C_AFT.BackgroundImage = My.Resources.Resources.MODULE_CPN_A10C_AFT
        Me.Button_CPN_A10C_AFT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_A10C_AFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_A10C_AFT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_A10C_AFT.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_A10C_AFT.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_A10C_AFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_A10C_AFT.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_A10C_AFT.Name = "Button_CPN_A10C_AFT"
        Me.Button_CPN_A10C_AFT.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_A10C_AFT.TabIndex = 1699
        Me.Button_CPN_A10C_AFT.TabStop = False
        Me.Button_CPN_A10C_AFT.Tag = "MODULE"
        Me.Button_CPN_A10C_AFT.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_A10C_AFT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_A10C_AFT, "DCS: Advanced Flight Training (A-10C) Campaign")
        Me.Button_CPN_A10C_AFT.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F5E_AGB
        '
        Me.Panel_CPN_F5E_AGB.Controls.Add(Me.Button_INSTALL_CPN_F5E_ABM)
        Me.Panel_CPN_F5E_AGB.Controls.Add(Me.Button_UNINSTALL_CPN_F5E_ABM)
        Me.Panel_CPN_F5E_AGB.Controls.Add(Me.Button_MANUAL_CPN_F5E_ABM)
        Me.Panel_CPN_F5E_AGB.Controls.Add(Me.Button_SHOP_CPN_F5E_ABM)
        Me.Panel_CPN_F5E_AGB.Controls.Add(Me.MetroSetCheckBox_CPN_F5E_ABM)
        Me.Panel_CPN_F5E_AGB.Controls.Add(Me.Button_STEAM_F5E_AGB)
        Me.Panel_CPN_F5E_AGB.Controls.Add(Me.Button_CPN_F5E_ABM)
        Me.Panel_CPN_F5E_AGB.Location = New System.Drawing.Point(807, 295)
        Me.Panel_CPN_F5E_AGB.Name = "Panel_CPN_F5E_AGB"
        Me.Panel_CPN_F5E_AGB.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F5E_AGB.TabIndex = 1791
        Me.Panel_CPN_F5E_AGB.Tag = "DCS, F5E, NTTR, MapleFlag, Digital"
        '
        'Button_INSTALL_CPN_F5E_ABM
        '
        Me.Button_INSTALL_CPN_F5E_ABM.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F5E_ABM.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F5E_ABM.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F5E_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F5E_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F5E_ABM.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F5E_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F5E_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F5E_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F5E_ABM.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F5E_ABM.Name = "Button_INSTALL_CPN_F5E_ABM"
        Me.Button_INSTALL_CPN_F5E_ABM.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F5E_ABM.TabIndex = 1306
        Me.Button_INSTALL_CPN_F5E_ABM.TabStop = False
        Me.Button_INSTALL_CPN_F5E_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F5E_ABM, "Install Module")
        Me.Button_INSTALL_CPN_F5E_ABM.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F5E_ABM
        '
        Me.Button_UNINSTALL_CPN_F5E_ABM.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F5E_ABM.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F5E_ABM.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F5E_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F5E_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F5E_ABM.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F5E_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F5E_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F5E_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F5E_ABM.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F5E_ABM.Name = "Button_UNINSTALL_CPN_F5E_ABM"
        Me.Button_UNINSTALL_CPN_F5E_ABM.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F5E_ABM.TabIndex = 1307
        Me.Button_UNINSTALL_CPN_F5E_ABM.TabStop = False
        Me.Button_UNINSTALL_CPN_F5E_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F5E_ABM, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F5E_ABM.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F5E_ABM
        '
        Me.Button_MANUAL_CPN_F5E_ABM.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F5E_ABM.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F5E_ABM.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F5E_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F5E_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F5E_ABM.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F5E_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F5E_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F5E_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F5E_ABM.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F5E_ABM.Name = "Button_MANUAL_CPN_F5E_ABM"
        Me.Button_MANUAL_CPN_F5E_ABM.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F5E_ABM.TabIndex = 1308
        Me.Button_MANUAL_CPN_F5E_ABM.TabStop = False
        Me.Button_MANUAL_CPN_F5E_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F5E_ABM, "Module Manuals")
        Me.Button_MANUAL_CPN_F5E_ABM.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F5E_ABM
        '
        Me.Button_SHOP_CPN_F5E_ABM.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F5E_ABM.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F5E_ABM.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F5E_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F5E_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F5E_ABM.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F5E_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F5E_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F5E_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F5E_ABM.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F5E_ABM.Name = "Button_SHOP_CPN_F5E_ABM"
        Me.Button_SHOP_CPN_F5E_ABM.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F5E_ABM.TabIndex = 1309
        Me.Button_SHOP_CPN_F5E_ABM.TabStop = False
        Me.Button_SHOP_CPN_F5E_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F5E_ABM, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F5E_ABM.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F5E_ABM
        '
        Me.MetroSetCheckBox_CPN_F5E_ABM.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F5E_ABM.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F5E_ABM.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F5E_ABM.Checked = False
        Me.MetroSetCheckBox_CPN_F5E_ABM.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F5E_ABM.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F5E_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F5E_ABM.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F5E_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F5E_ABM.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F5E_ABM.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F5E_ABM.Name = "MetroSetCheckBox_CPN_F5E_ABM"
        Me.MetroSetCheckBox_CPN_F5E_ABM.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F5E_ABM.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F5E_ABM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F5E_ABM.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F5E_ABM.TabIndex = 1305
        Me.MetroSetCheckBox_CPN_F5E_ABM.TabStop = False
        Me.MetroSetCheckBox_CPN_F5E_ABM.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F5E_ABM.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F5E_ABM, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_F5E_AGB
        '
        Me.Button_STEAM_F5E_AGB.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_F5E_AGB.BackgroundImage = CType(resources.GetObject("Button_STEAM_F5E_AGB.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_F5E_AGB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_F5E_AGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_F5E_AGB.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F5E_AGB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_F5E_AGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F5E_AGB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_F5E_AGB.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_F5E_AGB.Name = "Button_STEAM_F5E_AGB"
        Me.Button_STEAM_F5E_AGB.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_F5E_AGB.TabIndex = 1614
        Me.Button_STEAM_F5E_AGB.TabStop = False
        Me.Button_STEAM_F5E_AGB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F5E_AGB, "Module Steam Shop Page")
        Me.Button_STEAM_F5E_AGB.UseVisualStyleBackColor = False
        '
        'Button_CPN_F5E_ABM
        '
        Me.Button_CPN_F5E_ABM.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F5E_ABM.BackgroundImage = My.Resources.Resources.MODULE_CPN_F5E3_ABM
        Me.Button_CPN_F5E_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F5E_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F5E_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F5E_ABM.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F5E_ABM.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F5E_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F5E_ABM.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F5E_ABM.Name = "Button_CPN_F5E_ABM"
        Me.Button_CPN_F5E_ABM.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F5E_ABM.TabIndex = 1700
        Me.Button_CPN_F5E_ABM.TabStop = False
        Me.Button_CPN_F5E_ABM.Tag = "MODULE"
        Me.Button_CPN_F5E_ABM.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F5E_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F5E_ABM, "DCS: Aggressors Basic Training (F-5E) Campaign")
        Me.Button_CPN_F5E_ABM.UseVisualStyleBackColor = False
        '
        'Panel_CPN_MI8_TBC
        '
        Me.Panel_CPN_MI8_TBC.Controls.Add(Me.Button_INSTALL_CPN_MI8_TBC)
        Me.Panel_CPN_MI8_TBC.Controls.Add(Me.Button_UNINSTALL_CPN_MI8_TBC)
        Me.Panel_CPN_MI8_TBC.Controls.Add(Me.Button_MANUAL_CPN_MI8_TBC)
        Me.Panel_CPN_MI8_TBC.Controls.Add(Me.Button_SHOP_CPN_MI8_TBC)
        Me.Panel_CPN_MI8_TBC.Controls.Add(Me.MetroSetCheckBox_CPN_MI8_TBC)
        Me.Panel_CPN_MI8_TBC.Controls.Add(Me.Button_STEAM_MI8_TBC)
        Me.Panel_CPN_MI8_TBC.Controls.Add(Me.Button_CPN_MI8_TBC)
        Me.Panel_CPN_MI8_TBC.Location = New System.Drawing.Point(1008, 295)
        Me.Panel_CPN_MI8_TBC.Name = "Panel_CPN_MI8_TBC"
        Me.Panel_CPN_MI8_TBC.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_MI8_TBC.TabIndex = 1790
        Me.Panel_CPN_MI8_TBC.Tag = "DCS, MI8MTV2, CAUCASUS, Armen, PostWar"
        '
        'Button_INSTALL_CPN_MI8_TBC
        '
        Me.Button_INSTALL_CPN_MI8_TBC.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_MI8_TBC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_MI8_TBC.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_MI8_TBC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_MI8_TBC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_MI8_TBC.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_MI8_TBC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_MI8_TBC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_MI8_TBC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_MI8_TBC.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_MI8_TBC.Name = "Button_INSTALL_CPN_MI8_TBC"
        Me.Button_INSTALL_CPN_MI8_TBC.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_MI8_TBC.TabIndex = 1312
        Me.Button_INSTALL_CPN_MI8_TBC.TabStop = False
        Me.Button_INSTALL_CPN_MI8_TBC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_MI8_TBC, "Install Module")
        Me.Button_INSTALL_CPN_MI8_TBC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_MI8_TBC
        '
        Me.Button_UNINSTALL_CPN_MI8_TBC.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_MI8_TBC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_MI8_TBC.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_MI8_TBC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_MI8_TBC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_MI8_TBC.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_MI8_TBC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_MI8_TBC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_MI8_TBC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_MI8_TBC.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_MI8_TBC.Name = "Button_UNINSTALL_CPN_MI8_TBC"
        Me.Button_UNINSTALL_CPN_MI8_TBC.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_MI8_TBC.TabIndex = 1313
        Me.Button_UNINSTALL_CPN_MI8_TBC.TabStop = False
        Me.Button_UNINSTALL_CPN_MI8_TBC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_MI8_TBC, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_MI8_TBC.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_MI8_TBC
        '
        Me.Button_MANUAL_CPN_MI8_TBC.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_MI8_TBC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_MI8_TBC.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_MI8_TBC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_MI8_TBC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_MI8_TBC.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_MI8_TBC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_MI8_TBC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_MI8_TBC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_MI8_TBC.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_MI8_TBC.Name = "Button_MANUAL_CPN_MI8_TBC"
        Me.Button_MANUAL_CPN_MI8_TBC.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_MI8_TBC.TabIndex = 1314
        Me.Button_MANUAL_CPN_MI8_TBC.TabStop = False
        Me.Button_MANUAL_CPN_MI8_TBC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_MI8_TBC, "Module Manuals")
        Me.Button_MANUAL_CPN_MI8_TBC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_MI8_TBC
        '
        Me.Button_SHOP_CPN_MI8_TBC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_MI8_TBC.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_MI8_TBC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_MI8_TBC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_MI8_TBC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_MI8_TBC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_MI8_TBC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_MI8_TBC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_MI8_TBC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_MI8_TBC.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_MI8_TBC.Name = "Button_SHOP_CPN_MI8_TBC"
        Me.Button_SHOP_CPN_MI8_TBC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_MI8_TBC.TabIndex = 1315
        Me.Button_SHOP_CPN_MI8_TBC.TabStop = False
        Me.Button_SHOP_CPN_MI8_TBC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_MI8_TBC, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_MI8_TBC.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_MI8_TBC
        '
        Me.MetroSetCheckBox_CPN_MI8_TBC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_MI8_TBC.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_MI8_TBC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MI8_TBC.Checked = False
        Me.MetroSetCheckBox_CPN_MI8_TBC.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MI8_TBC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_MI8_TBC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_MI8_TBC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MI8_TBC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_MI8_TBC.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_MI8_TBC.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_MI8_TBC.Name = "MetroSetCheckBox_CPN_MI8_TBC"
        Me.MetroSetCheckBox_CPN_MI8_TBC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_MI8_TBC.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_MI8_TBC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_MI8_TBC.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_MI8_TBC.TabIndex = 1311
        Me.MetroSetCheckBox_CPN_MI8_TBC.TabStop = False
        Me.MetroSetCheckBox_CPN_MI8_TBC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_MI8_TBC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_MI8_TBC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_MI8_TBC
        '
        Me.Button_STEAM_MI8_TBC.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MI8_TBC.BackgroundImage = CType(resources.GetObject("Button_STEAM_MI8_TBC.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MI8_TBC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_MI8_TBC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MI8_TBC.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MI8_TBC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MI8_TBC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MI8_TBC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MI8_TBC.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_MI8_TBC.Name = "Button_STEAM_MI8_TBC"
        Me.Button_STEAM_MI8_TBC.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MI8_TBC.TabIndex = 1615
        Me.Button_STEAM_MI8_TBC.TabStop = False
        Me.Button_STEAM_MI8_TBC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MI8_TBC, "Module Steam Shop Page")
        Me.Button_STEAM_MI8_TBC.UseVisualStyleBackColor = False
        '
        'Button_CPN_MI8_TBC
        '
        Me.Button_CPN_MI8_TBC.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_MI8_TBC.BackgroundImage = My.Resources.Resources.MODULE_CPN_MI8M_TBC
        Me.Button_CPN_MI8_TBC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_MI8_TBC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_MI8_TBC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_MI8_TBC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_MI8_TBC.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_MI8_TBC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_MI8_TBC.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_MI8_TBC.Name = "Button_CPN_MI8_TBC"
        Me.Button_CPN_MI8_TBC.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_MI8_TBC.TabIndex = 1701
        Me.Button_CPN_MI8_TBC.TabStop = False
        Me.Button_CPN_MI8_TBC.Tag = "MODULE"
        Me.Button_CPN_MI8_TBC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_MI8_TBC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_MI8_TBC, "DCS: The Border (MI-8MTV2) Campaign")
        Me.Button_CPN_MI8_TBC.UseVisualStyleBackColor = False
        '
        'Panel_CPN_A10C_SSC
        '
        Me.Panel_CPN_A10C_SSC.Controls.Add(Me.Button_INSTALL_CPN_A10C_SSC)
        Me.Panel_CPN_A10C_SSC.Controls.Add(Me.Button_UNINSTALL_CPN_A10C_SSC)
        Me.Panel_CPN_A10C_SSC.Controls.Add(Me.Button_MANUAL_CPN_A10C_SSC)
        Me.Panel_CPN_A10C_SSC.Controls.Add(Me.Button_SHOP_CPN_A10C_SSC)
        Me.Panel_CPN_A10C_SSC.Controls.Add(Me.MetroSetCheckBox_CPN_A10C_SSC)
        Me.Panel_CPN_A10C_SSC.Controls.Add(Me.Button_STEAM_A10C_SSC)
        Me.Panel_CPN_A10C_SSC.Controls.Add(Me.Button_CPN_A10C_SSC)
        Me.Panel_CPN_A10C_SSC.Location = New System.Drawing.Point(3, 587)
        Me.Panel_CPN_A10C_SSC.Name = "Panel_CPN_A10C_SSC"
        Me.Panel_CPN_A10C_SSC.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_A10C_SSC.TabIndex = 1789
        Me.Panel_CPN_A10C_SSC.Tag = "DCS, A10C, CAUCASUS, Eagle Dynamics, Digital"
        '
        'Button_INSTALL_CPN_A10C_SSC
        '
        Me.Button_INSTALL_CPN_A10C_SSC.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_A10C_SSC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_A10C_SSC.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_A10C_SSC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_A10C_SSC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_A10C_SSC.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_A10C_SSC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_A10C_SSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_A10C_SSC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_A10C_SSC.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_A10C_SSC.Name = "Button_INSTALL_CPN_A10C_SSC"
        Me.Button_INSTALL_CPN_A10C_SSC.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_A10C_SSC.TabIndex = 1318
        Me.Button_INSTALL_CPN_A10C_SSC.TabStop = False
        Me.Button_INSTALL_CPN_A10C_SSC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_A10C_SSC, "Install Module")
        Me.Button_INSTALL_CPN_A10C_SSC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_A10C_SSC
        '
        Me.Button_UNINSTALL_CPN_A10C_SSC.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_A10C_SSC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_A10C_SSC.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_A10C_SSC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_A10C_SSC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_A10C_SSC.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_A10C_SSC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_A10C_SSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_A10C_SSC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_A10C_SSC.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_A10C_SSC.Name = "Button_UNINSTALL_CPN_A10C_SSC"
        Me.Button_UNINSTALL_CPN_A10C_SSC.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_A10C_SSC.TabIndex = 1319
        Me.Button_UNINSTALL_CPN_A10C_SSC.TabStop = False
        Me.Button_UNINSTALL_CPN_A10C_SSC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_A10C_SSC, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_A10C_SSC.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_A10C_SSC
        '
        Me.Button_MANUAL_CPN_A10C_SSC.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_A10C_SSC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_A10C_SSC.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_A10C_SSC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_A10C_SSC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_A10C_SSC.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_A10C_SSC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_A10C_SSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_A10C_SSC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_A10C_SSC.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_A10C_SSC.Name = "Button_MANUAL_CPN_A10C_SSC"
        Me.Button_MANUAL_CPN_A10C_SSC.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_A10C_SSC.TabIndex = 1320
        Me.Button_MANUAL_CPN_A10C_SSC.TabStop = False
        Me.Button_MANUAL_CPN_A10C_SSC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_A10C_SSC, "Module Manuals")
        Me.Button_MANUAL_CPN_A10C_SSC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_A10C_SSC
        '
        Me.Button_SHOP_CPN_A10C_SSC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_A10C_SSC.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_A10C_SSC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_A10C_SSC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_A10C_SSC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_A10C_SSC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_A10C_SSC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_A10C_SSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_A10C_SSC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_A10C_SSC.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_A10C_SSC.Name = "Button_SHOP_CPN_A10C_SSC"
        Me.Button_SHOP_CPN_A10C_SSC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_A10C_SSC.TabIndex = 1321
        Me.Button_SHOP_CPN_A10C_SSC.TabStop = False
        Me.Button_SHOP_CPN_A10C_SSC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_A10C_SSC, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_A10C_SSC.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_A10C_SSC
        '
        Me.MetroSetCheckBox_CPN_A10C_SSC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_A10C_SSC.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_A10C_SSC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_SSC.Checked = False
        Me.MetroSetCheckBox_CPN_A10C_SSC.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_SSC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_A10C_SSC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_A10C_SSC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_SSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_A10C_SSC.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_A10C_SSC.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_A10C_SSC.Name = "MetroSetCheckBox_CPN_A10C_SSC"
        Me.MetroSetCheckBox_CPN_A10C_SSC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_A10C_SSC.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_A10C_SSC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_A10C_SSC.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_A10C_SSC.TabIndex = 1317
        Me.MetroSetCheckBox_CPN_A10C_SSC.TabStop = False
        Me.MetroSetCheckBox_CPN_A10C_SSC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_A10C_SSC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_A10C_SSC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_A10C_SSC
        '
        Me.Button_STEAM_A10C_SSC.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_A10C_SSC.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10C_SSC.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_A10C_SSC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_A10C_SSC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_A10C_SSC.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_A10C_SSC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_A10C_SSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_A10C_SSC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_A10C_SSC.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_A10C_SSC.Name = "Button_STEAM_A10C_SSC"
        Me.Button_STEAM_A10C_SSC.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_A10C_SSC.TabIndex = 1616
        Me.Button_STEAM_A10C_SSC.TabStop = False
        Me.Button_STEAM_A10C_SSC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_A10C_SSC, "Module Steam Shop Page")
        Me.Button_STEAM_A10C_SSC.UseVisualStyleBackColor = False
        '
        'Button_CPN_A10C_SSC
        '
        Me.Button_CPN_A10C_SSC.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_A10C_SSC.BackgroundImage = My.Resources.Resources.MODULE_CPN_A10C_SSC
        Me.Button_CPN_A10C_SSC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_A10C_SSC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_A10C_SSC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_A10C_SSC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_A10C_SSC.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_A10C_SSC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_A10C_SSC.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_A10C_SSC.Name = "Button_CPN_A10C_SSC"
        Me.Button_CPN_A10C_SSC.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_A10C_SSC.TabIndex = 1706
        Me.Button_CPN_A10C_SSC.TabStop = False
        Me.Button_CPN_A10C_SSC.Tag = "MODULE"
        Me.Button_CPN_A10C_SSC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_A10C_SSC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_A10C_SSC, "DCS: Stone Shield (A-10C) Campaign")
        Me.Button_CPN_A10C_SSC.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F5E_AGA
        '
        Me.Panel_CPN_F5E_AGA.Controls.Add(Me.Button_INSTALL_CPN_F5E_AAM)
        Me.Panel_CPN_F5E_AGA.Controls.Add(Me.Button_UNINSTALL_CPN_F5E_AAM)
        Me.Panel_CPN_F5E_AGA.Controls.Add(Me.Button_MANUAL_CPN_F5E_AAM)
        Me.Panel_CPN_F5E_AGA.Controls.Add(Me.Button_SHOP_CPN_F5E_AAM)
        Me.Panel_CPN_F5E_AGA.Controls.Add(Me.MetroSetCheckBox_CPN_F5E_AAM)
        Me.Panel_CPN_F5E_AGA.Controls.Add(Me.Button_STEAM_F5E_AGA)
        Me.Panel_CPN_F5E_AGA.Controls.Add(Me.Button_CPN_F5E_AAM)
        Me.Panel_CPN_F5E_AGA.Location = New System.Drawing.Point(204, 587)
        Me.Panel_CPN_F5E_AGA.Name = "Panel_CPN_F5E_AGA"
        Me.Panel_CPN_F5E_AGA.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F5E_AGA.TabIndex = 1788
        Me.Panel_CPN_F5E_AGA.Tag = "DCS, F5E, NTTR, MapleFlag, Digital"
        '
        'Button_INSTALL_CPN_F5E_AAM
        '
        Me.Button_INSTALL_CPN_F5E_AAM.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F5E_AAM.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F5E_AAM.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F5E_AAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F5E_AAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F5E_AAM.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F5E_AAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F5E_AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F5E_AAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F5E_AAM.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F5E_AAM.Name = "Button_INSTALL_CPN_F5E_AAM"
        Me.Button_INSTALL_CPN_F5E_AAM.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F5E_AAM.TabIndex = 1324
        Me.Button_INSTALL_CPN_F5E_AAM.TabStop = False
        Me.Button_INSTALL_CPN_F5E_AAM.TextAlign = System.Drawing.ContentAlignment.TopLeft

    End Sub

End Class
