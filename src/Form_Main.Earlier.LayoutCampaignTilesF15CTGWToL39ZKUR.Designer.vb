Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart25()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_SPIT_OEP, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_STEAM_SPIT_OEP.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_SPIT_OEP.BackgroundImage = CType(resources.GetObject("Button_STEAM_SPIT_OEP.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_SPIT_OEP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_SPIT_OEP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_SPIT_OEP.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_SPIT_OEP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_SPIT_OEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_SPIT_OEP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_SPIT_OEP.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_SPIT_OEP.Name = "Button_STEAM_SPIT_OEP"
        Me.Button_STEAM_SPIT_OEP.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_SPIT_OEP.TabIndex = 1621
        Me.Button_STEAM_SPIT_OEP.TabStop = False
        Me.Button_STEAM_SPIT_OEP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_SPIT_OEP, "Module Steam Shop Page")
        Me.Button_STEAM_SPIT_OEP.UseVisualStyleBackColor = False
        '
        'Button_CPN_SPIT_OEP
        '
        Me.Button_CPN_SPIT_OEP.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_SPIT_OEP.BackgroundImage = My.Resources.Resources.MODULE_CPN_SPIT_OEP
        Me.Button_CPN_SPIT_OEP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_SPIT_OEP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_SPIT_OEP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_SPIT_OEP.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_SPIT_OEP.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_SPIT_OEP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_SPIT_OEP.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_SPIT_OEP.Name = "Button_CPN_SPIT_OEP"
        Me.Button_CPN_SPIT_OEP.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_SPIT_OEP.TabIndex = 1711
        Me.Button_CPN_SPIT_OEP.TabStop = False
        Me.Button_CPN_SPIT_OEP.Tag = "MODULE"
        Me.Button_CPN_SPIT_OEP.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_SPIT_OEP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_SPIT_OEP, "DCS: Operation Epsom (Spitfire LF Mk. IX) Campaign")
        Me.Button_CPN_SPIT_OEP.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F15C_TGW
        '
        Me.Panel_CPN_F15C_TGW.Controls.Add(Me.Button_INSTALL_CPN_F15C_TGW)
        Me.Panel_CPN_F15C_TGW.Controls.Add(Me.Button_UNINSTALL_CPN_F15C_TGW)
        Me.Panel_CPN_F15C_TGW.Controls.Add(Me.Button_MANUAL_CPN_F15C_TGW)
        Me.Panel_CPN_F15C_TGW.Controls.Add(Me.Button_SHOP_CPN_F15C_TGW)
        Me.Panel_CPN_F15C_TGW.Controls.Add(Me.MetroSetCheckBox_CPN_F15C_TGW)
        Me.Panel_CPN_F15C_TGW.Controls.Add(Me.Button_STEAM_F15C_TGW)
        Me.Panel_CPN_F15C_TGW.Controls.Add(Me.Button_CPN_F15C_TGW)
        Me.Panel_CPN_F15C_TGW.Location = New System.Drawing.Point(3, 879)
        Me.Panel_CPN_F15C_TGW.Name = "Panel_CPN_F15C_TGW"
        Me.Panel_CPN_F15C_TGW.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F15C_TGW.TabIndex = 1783
        Me.Panel_CPN_F15C_TGW.Tag = "FC3, F15C, CAUCASUS, BalticDragon, Digital"
        '
        'Button_INSTALL_CPN_F15C_TGW
        '
        Me.Button_INSTALL_CPN_F15C_TGW.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F15C_TGW.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F15C_TGW.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F15C_TGW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F15C_TGW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F15C_TGW.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F15C_TGW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F15C_TGW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F15C_TGW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F15C_TGW.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F15C_TGW.Name = "Button_INSTALL_CPN_F15C_TGW"
        Me.Button_INSTALL_CPN_F15C_TGW.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F15C_TGW.TabIndex = 1354
        Me.Button_INSTALL_CPN_F15C_TGW.TabStop = False
        Me.Button_INSTALL_CPN_F15C_TGW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F15C_TGW, "Install Module")
        Me.Button_INSTALL_CPN_F15C_TGW.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F15C_TGW
        '
        Me.Button_UNINSTALL_CPN_F15C_TGW.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F15C_TGW.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F15C_TGW.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F15C_TGW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F15C_TGW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F15C_TGW.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F15C_TGW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F15C_TGW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F15C_TGW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F15C_TGW.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F15C_TGW.Name = "Button_UNINSTALL_CPN_F15C_TGW"
        Me.Button_UNINSTALL_CPN_F15C_TGW.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F15C_TGW.TabIndex = 1355
        Me.Button_UNINSTALL_CPN_F15C_TGW.TabStop = False
        Me.Button_UNINSTALL_CPN_F15C_TGW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F15C_TGW, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F15C_TGW.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F15C_TGW
        '
        Me.Button_MANUAL_CPN_F15C_TGW.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F15C_TGW.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F15C_TGW.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F15C_TGW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F15C_TGW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F15C_TGW.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F15C_TGW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F15C_TGW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F15C_TGW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F15C_TGW.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F15C_TGW.Name = "Button_MANUAL_CPN_F15C_TGW"
        Me.Button_MANUAL_CPN_F15C_TGW.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F15C_TGW.TabIndex = 1356
        Me.Button_MANUAL_CPN_F15C_TGW.TabStop = False
        Me.Button_MANUAL_CPN_F15C_TGW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F15C_TGW, "Module Manuals")
        Me.Button_MANUAL_CPN_F15C_TGW.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F15C_TGW
        '
        Me.Button_SHOP_CPN_F15C_TGW.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F15C_TGW.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F15C_TGW.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F15C_TGW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F15C_TGW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F15C_TGW.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F15C_TGW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F15C_TGW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F15C_TGW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F15C_TGW.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F15C_TGW.Name = "Button_SHOP_CPN_F15C_TGW"
        Me.Button_SHOP_CPN_F15C_TGW.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F15C_TGW.TabIndex = 1357
        Me.Button_SHOP_CPN_F15C_TGW.TabStop = False
        Me.Button_SHOP_CPN_F15C_TGW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F15C_TGW, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F15C_TGW.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F15C_TGW
        '
        Me.MetroSetCheckBox_CPN_F15C_TGW.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F15C_TGW.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F15C_TGW.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F15C_TGW.Checked = False
        Me.MetroSetCheckBox_CPN_F15C_TGW.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F15C_TGW.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F15C_TGW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F15C_TGW.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F15C_TGW.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F15C_TGW.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F15C_TGW.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F15C_TGW.Name = "MetroSetCheckBox_CPN_F15C_TGW"
        Me.MetroSetCheckBox_CPN_F15C_TGW.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F15C_TGW.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F15C_TGW.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F15C_TGW.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F15C_TGW.TabIndex = 1353
        Me.MetroSetCheckBox_CPN_F15C_TGW.TabStop = False
        Me.MetroSetCheckBox_CPN_F15C_TGW.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F15C_TGW.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F15C_TGW, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_F15C_TGW
        '
        Me.Button_STEAM_F15C_TGW.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_F15C_TGW.BackgroundImage = CType(resources.GetObject("Button_STEAM_F15C_TGW.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_F15C_TGW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_F15C_TGW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_F15C_TGW.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F15C_TGW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_F15C_TGW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F15C_TGW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_F15C_TGW.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_F15C_TGW.Name = "Button_STEAM_F15C_TGW"
        Me.Button_STEAM_F15C_TGW.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_F15C_TGW.TabIndex = 1622
        Me.Button_STEAM_F15C_TGW.TabStop = False
        Me.Button_STEAM_F15C_TGW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F15C_TGW, "Module Steam Shop Page")
        Me.Button_STEAM_F15C_TGW.UseVisualStyleBackColor = False
        '
        'Button_CPN_F15C_TGW
        '
        Me.Button_CPN_F15C_TGW.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F15C_TGW.BackgroundImage = My.Resources.Resources.MODULE_CPN_F15C_TGW
        Me.Button_CPN_F15C_TGW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F15C_TGW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F15C_TGW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F15C_TGW.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F15C_TGW.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F15C_TGW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F15C_TGW.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F15C_TGW.Name = "Button_CPN_F15C_TGW"
        Me.Button_CPN_F15C_TGW.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F15C_TGW.TabIndex = 1712
        Me.Button_CPN_F15C_TGW.TabStop = False
        Me.Button_CPN_F15C_TGW.Tag = "MODULE"
        Me.Button_CPN_F15C_TGW.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F15C_TGW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F15C_TGW, "DCS: The Georgian War (F-15C) Campaign")
        Me.Button_CPN_F15C_TGW.UseVisualStyleBackColor = False
        '
        'Panel_CPN_P51D_CHRN
        '
        Me.Panel_CPN_P51D_CHRN.Controls.Add(Me.Button_INSTALL_CPN_P51D_CHRN)
        Me.Panel_CPN_P51D_CHRN.Controls.Add(Me.Button_UNINSTALL_CPN_P51D_CHRN)
        Me.Panel_CPN_P51D_CHRN.Controls.Add(Me.Button_MANUAL_CPN_P51D_CHRN)
        Me.Panel_CPN_P51D_CHRN.Controls.Add(Me.Button_SHOP_CPN_P51D_CHRN)
        Me.Panel_CPN_P51D_CHRN.Controls.Add(Me.MetroSetCheckBox_CPN_P51D_CHRN)
        Me.Panel_CPN_P51D_CHRN.Controls.Add(Me.Button_STEAM_P51D_CHRN)
        Me.Panel_CPN_P51D_CHRN.Controls.Add(Me.Button_CPN_P51D_CHRN)
        Me.Panel_CPN_P51D_CHRN.Location = New System.Drawing.Point(204, 879)
        Me.Panel_CPN_P51D_CHRN.Name = "Panel_CPN_P51D_CHRN"
        Me.Panel_CPN_P51D_CHRN.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_P51D_CHRN.TabIndex = 1782
        Me.Panel_CPN_P51D_CHRN.Tag = "DCS, P51D, NORMANDY, BW, WW2"
        '
        'Button_INSTALL_CPN_P51D_CHRN
        '
        Me.Button_INSTALL_CPN_P51D_CHRN.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_P51D_CHRN.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_P51D_CHRN.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_P51D_CHRN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_P51D_CHRN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_P51D_CHRN.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_P51D_CHRN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_P51D_CHRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_P51D_CHRN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_P51D_CHRN.Location = New System.Drawing.Point(35, 266)
        Me.Button_INSTALL_CPN_P51D_CHRN.Name = "Button_INSTALL_CPN_P51D_CHRN"
        Me.Button_INSTALL_CPN_P51D_CHRN.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_P51D_CHRN.TabIndex = 1360
        Me.Button_INSTALL_CPN_P51D_CHRN.TabStop = False
        Me.Button_INSTALL_CPN_P51D_CHRN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_P51D_CHRN, "Install Module")
        Me.Button_INSTALL_CPN_P51D_CHRN.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_P51D_CHRN
        '
        Me.Button_UNINSTALL_CPN_P51D_CHRN.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_P51D_CHRN.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_P51D_CHRN.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_P51D_CHRN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_P51D_CHRN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_P51D_CHRN.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_P51D_CHRN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_P51D_CHRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_P51D_CHRN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_P51D_CHRN.Location = New System.Drawing.Point(57, 266)
        Me.Button_UNINSTALL_CPN_P51D_CHRN.Name = "Button_UNINSTALL_CPN_P51D_CHRN"
        Me.Button_UNINSTALL_CPN_P51D_CHRN.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_P51D_CHRN.TabIndex = 1361
        Me.Button_UNINSTALL_CPN_P51D_CHRN.TabStop = False
        Me.Button_UNINSTALL_CPN_P51D_CHRN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_P51D_CHRN, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_P51D_CHRN.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_P51D_CHRN
        '
        Me.Button_MANUAL_CPN_P51D_CHRN.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_P51D_CHRN.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_P51D_CHRN.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_P51D_CHRN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_P51D_CHRN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_P51D_CHRN.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_P51D_CHRN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_P51D_CHRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_P51D_CHRN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_P51D_CHRN.Location = New System.Drawing.Point(80, 266)
        Me.Button_MANUAL_CPN_P51D_CHRN.Name = "Button_MANUAL_CPN_P51D_CHRN"
        Me.Button_MANUAL_CPN_P51D_CHRN.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_P51D_CHRN.TabIndex = 1362
        Me.Button_MANUAL_CPN_P51D_CHRN.TabStop = False
        Me.Button_MANUAL_CPN_P51D_CHRN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_P51D_CHRN, "Module Manuals")
        Me.Button_MANUAL_CPN_P51D_CHRN.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_P51D_CHRN
        '
        Me.Button_SHOP_CPN_P51D_CHRN.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_P51D_CHRN.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_P51D_CHRN.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_P51D_CHRN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_P51D_CHRN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_P51D_CHRN.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_P51D_CHRN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_P51D_CHRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_P51D_CHRN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_P51D_CHRN.Location = New System.Drawing.Point(103, 266)
        Me.Button_SHOP_CPN_P51D_CHRN.Name = "Button_SHOP_CPN_P51D_CHRN"
        Me.Button_SHOP_CPN_P51D_CHRN.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_P51D_CHRN.TabIndex = 1363
        Me.Button_SHOP_CPN_P51D_CHRN.TabStop = False
        Me.Button_SHOP_CPN_P51D_CHRN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_P51D_CHRN, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_P51D_CHRN.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_P51D_CHRN
        '
        Me.MetroSetCheckBox_CPN_P51D_CHRN.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_P51D_CHRN.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_P51D_CHRN.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_P51D_CHRN.Checked = False
        Me.MetroSetCheckBox_CPN_P51D_CHRN.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_P51D_CHRN.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_P51D_CHRN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_P51D_CHRN.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_P51D_CHRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_P51D_CHRN.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_P51D_CHRN.Location = New System.Drawing.Point(12, 266)
        Me.MetroSetCheckBox_CPN_P51D_CHRN.Name = "MetroSetCheckBox_CPN_P51D_CHRN"
        Me.MetroSetCheckBox_CPN_P51D_CHRN.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_P51D_CHRN.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_P51D_CHRN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_P51D_CHRN.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_P51D_CHRN.TabIndex = 1359
        Me.MetroSetCheckBox_CPN_P51D_CHRN.TabStop = False
        Me.MetroSetCheckBox_CPN_P51D_CHRN.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_P51D_CHRN.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_P51D_CHRN, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_P51D_CHRN
        '
        Me.Button_STEAM_P51D_CHRN.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_P51D_CHRN.BackgroundImage = CType(resources.GetObject("Button_STEAM_P51D_CHRN.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_P51D_CHRN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_P51D_CHRN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_P51D_CHRN.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_P51D_CHRN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_P51D_CHRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_P51D_CHRN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_P51D_CHRN.Location = New System.Drawing.Point(125, 266)
        Me.Button_STEAM_P51D_CHRN.Name = "Button_STEAM_P51D_CHRN"
        Me.Button_STEAM_P51D_CHRN.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_P51D_CHRN.TabIndex = 1623
        Me.Button_STEAM_P51D_CHRN.TabStop = False
        Me.Button_STEAM_P51D_CHRN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_P51D_CHRN, "Module Steam Shop Page")
        Me.Button_STEAM_P51D_CHRN.UseVisualStyleBackColor = False
        '
        'Button_CPN_P51D_CHRN
        '
        Me.Button_CPN_P51D_CHRN.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_P51D_CHRN.BackgroundImage = My.Resources.Resources.MODULE_CPN_P51D_CHR
        Me.Button_CPN_P51D_CHRN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_P51D_CHRN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_P51D_CHRN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_P51D_CHRN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_P51D_CHRN.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_P51D_CHRN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_P51D_CHRN.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_P51D_CHRN.Name = "Button_CPN_P51D_CHRN"
        Me.Button_CPN_P51D_CHRN.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_P51D_CHRN.TabIndex = 1713
        Me.Button_CPN_P51D_CHRN.TabStop = False
        Me.Button_CPN_P51D_CHRN.Tag = "MODULE"
        Me.Button_CPN_P51D_CHRN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_P51D_CHRN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_P51D_CHRN, "DCS: Operation Charnwood (P-51D) Campaign")
        Me.Button_CPN_P51D_CHRN.UseVisualStyleBackColor = False
        '
        'Panel_CPN_AJS_RF162
        '
        Me.Panel_CPN_AJS_RF162.Controls.Add(Me.Button_INSTALL_CPN_AJ37_RF162)
        Me.Panel_CPN_AJS_RF162.Controls.Add(Me.Button_UNINSTALL_CPN_AJ37_RF162)
        Me.Panel_CPN_AJS_RF162.Controls.Add(Me.Button_MANUAL_CPN_AJ37_RF162)
        Me.Panel_CPN_AJS_RF162.Controls.Add(Me.Button_SHOP_CPN_AJ37_RF162)
        Me.Panel_CPN_AJS_RF162.Controls.Add(Me.MetroSetCheckBox_CPN_AJ37_RF162)
        Me.Panel_CPN_AJS_RF162.Controls.Add(Me.Button_STEAM_AJS37_RF162)
        Me.Panel_CPN_AJS_RF162.Controls.Add(Me.Button_CPN_AJ37_RF162)
        Me.Panel_CPN_AJS_RF162.Location = New System.Drawing.Point(405, 879)
        Me.Panel_CPN_AJS_RF162.Name = "Panel_CPN_AJS_RF162"
        Me.Panel_CPN_AJS_RF162.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_AJS_RF162.TabIndex = 1780
        Me.Panel_CPN_AJS_RF162.Tag = "DCS, AJS37, NTTR, BW, Digital"
        '
        'Button_INSTALL_CPN_AJ37_RF162
        '
        Me.Button_INSTALL_CPN_AJ37_RF162.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_AJ37_RF162.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_AJ37_RF162.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_AJ37_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_AJ37_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_AJ37_RF162.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_AJ37_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_AJ37_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_AJ37_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_AJ37_RF162.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_AJ37_RF162.Name = "Button_INSTALL_CPN_AJ37_RF162"
        Me.Button_INSTALL_CPN_AJ37_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_AJ37_RF162.TabIndex = 1366
        Me.Button_INSTALL_CPN_AJ37_RF162.TabStop = False
        Me.Button_INSTALL_CPN_AJ37_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_AJ37_RF162, "Install Module")
        Me.Button_INSTALL_CPN_AJ37_RF162.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_AJ37_RF162
        '
        Me.Button_UNINSTALL_CPN_AJ37_RF162.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_AJ37_RF162.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_AJ37_RF162.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_AJ37_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_AJ37_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_AJ37_RF162.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_AJ37_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_AJ37_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_AJ37_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_AJ37_RF162.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_AJ37_RF162.Name = "Button_UNINSTALL_CPN_AJ37_RF162"
        Me.Button_UNINSTALL_CPN_AJ37_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_AJ37_RF162.TabIndex = 1367
        Me.Button_UNINSTALL_CPN_AJ37_RF162.TabStop = False
        Me.Button_UNINSTALL_CPN_AJ37_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_AJ37_RF162, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_AJ37_RF162.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_AJ37_RF162
        '
        Me.Button_MANUAL_CPN_AJ37_RF162.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_AJ37_RF162.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_AJ37_RF162.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_AJ37_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_AJ37_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_AJ37_RF162.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_AJ37_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_AJ37_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_AJ37_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_AJ37_RF162.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_AJ37_RF162.Name = "Button_MANUAL_CPN_AJ37_RF162"
        Me.Button_MANUAL_CPN_AJ37_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_AJ37_RF162.TabIndex = 1368
        Me.Button_MANUAL_CPN_AJ37_RF162.TabStop = False
        Me.Button_MANUAL_CPN_AJ37_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_AJ37_RF162, "Module Manuals")
        Me.Button_MANUAL_CPN_AJ37_RF162.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_AJ37_RF162
        '
        Me.Button_SHOP_CPN_AJ37_RF162.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_AJ37_RF162.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_AJ37_RF162.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_AJ37_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_AJ37_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_AJ37_RF162.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_AJ37_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_AJ37_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_AJ37_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_AJ37_RF162.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_AJ37_RF162.Name = "Button_SHOP_CPN_AJ37_RF162"
        Me.Button_SHOP_CPN_AJ37_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_AJ37_RF162.TabIndex = 1369
        Me.Button_SHOP_CPN_AJ37_RF162.TabStop = False
        Me.Button_SHOP_CPN_AJ37_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_AJ37_RF162, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_AJ37_RF162.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_AJ37_RF162
        '
        Me.MetroSetCheckBox_CPN_AJ37_RF162.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_AJ37_RF162.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_AJ37_RF162.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AJ37_RF162.Checked = False
        Me.MetroSetCheckBox_CPN_AJ37_RF162.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AJ37_RF162.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_AJ37_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_AJ37_RF162.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AJ37_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_AJ37_RF162.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_AJ37_RF162.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_AJ37_RF162.Name = "MetroSetCheckBox_CPN_AJ37_RF162"
        Me.MetroSetCheckBox_CPN_AJ37_RF162.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_AJ37_RF162.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_AJ37_RF162.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_AJ37_RF162.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_AJ37_RF162.TabIndex = 1365
        Me.MetroSetCheckBox_CPN_AJ37_RF162.TabStop = False
        Me.MetroSetCheckBox_CPN_AJ37_RF162.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_AJ37_RF162.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_AJ37_RF162, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_AJS37_RF162
        '
        Me.Button_STEAM_AJS37_RF162.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_AJS37_RF162.BackgroundImage = CType(resources.GetObject("Button_STEAM_AJS37_RF162.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_AJS37_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_AJS37_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_AJS37_RF162.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_AJS37_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_AJS37_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_AJS37_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_AJS37_RF162.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_AJS37_RF162.Name = "Button_STEAM_AJS37_RF162"
        Me.Button_STEAM_AJS37_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_AJS37_RF162.TabIndex = 1624
        Me.Button_STEAM_AJS37_RF162.TabStop = False
        Me.Button_STEAM_AJS37_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_AJS37_RF162, "Module Steam Shop Page")
        Me.Button_STEAM_AJS37_RF162.UseVisualStyleBackColor = False
        '
        'Button_CPN_AJ37_RF162
        '
        Me.Button_CPN_AJ37_RF162.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_AJ37_RF162.BackgroundImage = My.Resources.Resources.MODULE_CPN_AJ37_RF162
        Me.Button_CPN_AJ37_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_AJ37_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_AJ37_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_AJ37_RF162.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_AJ37_RF162.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_AJ37_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_AJ37_RF162.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_AJ37_RF162.Name = "Button_CPN_AJ37_RF162"
        Me.Button_CPN_AJ37_RF162.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_AJ37_RF162.TabIndex = 1714
        Me.Button_CPN_AJ37_RF162.TabStop = False
        Me.Button_CPN_AJ37_RF162.Tag = "MODULE"
        Me.Button_CPN_AJ37_RF162.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_AJ37_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_AJ37_RF162, "DCS: Red Flag 16-2 (AJS-37) Campaign")
        Me.Button_CPN_AJ37_RF162.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F15C_AGB
        '
        Me.Panel_CPN_F15C_AGB.Controls.Add(Me.Button_INSTALL_CPN_F15C_ABM)
        Me.Panel_CPN_F15C_AGB.Controls.Add(Me.Button_UNINSTALL_CPN_F15C_ABM)
        Me.Panel_CPN_F15C_AGB.Controls.Add(Me.Button_MANUAL_CPN_F15C_ABM)
        Me.Panel_CPN_F15C_AGB.Controls.Add(Me.Button_SHOP_CPN_F15C_ABM)
        Me.Panel_CPN_F15C_AGB.Controls.Add(Me.MetroSetCheckBox_CPN_F15C_ABM)
        Me.Panel_CPN_F15C_AGB.Controls.Add(Me.Button_STEAM_F15C_AGB)
        Me.Panel_CPN_F15C_AGB.Controls.Add(Me.Button_CPN_F15C_ABM)
        Me.Panel_CPN_F15C_AGB.Location = New System.Drawing.Point(606, 879)
        Me.Panel_CPN_F15C_AGB.Name = "Panel_CPN_F15C_AGB"
        Me.Panel_CPN_F15C_AGB.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F15C_AGB.TabIndex = 1780
        Me.Panel_CPN_F15C_AGB.Tag = "FC3, F15C, NTTR, MapleFlag, Digital"
        '
        'Button_INSTALL_CPN_F15C_ABM
        '
        Me.Button_INSTALL_CPN_F15C_ABM.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F15C_ABM.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F15C_ABM.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F15C_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F15C_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F15C_ABM.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F15C_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F15C_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F15C_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F15C_ABM.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F15C_ABM.Name = "Button_INSTALL_CPN_F15C_ABM"
        Me.Button_INSTALL_CPN_F15C_ABM.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F15C_ABM.TabIndex = 1372
        Me.Button_INSTALL_CPN_F15C_ABM.TabStop = False
        Me.Button_INSTALL_CPN_F15C_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F15C_ABM, "Install Module")
        Me.Button_INSTALL_CPN_F15C_ABM.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F15C_ABM
        '
        Me.Button_UNINSTALL_CPN_F15C_ABM.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F15C_ABM.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F15C_ABM.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F15C_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F15C_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F15C_ABM.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F15C_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F15C_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F15C_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F15C_ABM.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F15C_ABM.Name = "Button_UNINSTALL_CPN_F15C_ABM"
        Me.Button_UNINSTALL_CPN_F15C_ABM.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F15C_ABM.TabIndex = 1373
        Me.Button_UNINSTALL_CPN_F15C_ABM.TabStop = False
        Me.Button_UNINSTALL_CPN_F15C_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F15C_ABM, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F15C_ABM.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F15C_ABM
        '
        Me.Button_MANUAL_CPN_F15C_ABM.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F15C_ABM.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F15C_ABM.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F15C_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F15C_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F15C_ABM.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F15C_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F15C_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F15C_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F15C_ABM.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F15C_ABM.Name = "Button_MANUAL_CPN_F15C_ABM"
        Me.Button_MANUAL_CPN_F15C_ABM.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F15C_ABM.TabIndex = 1374
        Me.Button_MANUAL_CPN_F15C_ABM.TabStop = False
        Me.Button_MANUAL_CPN_F15C_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F15C_ABM, "Module Manuals")
        Me.Button_MANUAL_CPN_F15C_ABM.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F15C_ABM
        '
        Me.Button_SHOP_CPN_F15C_ABM.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F15C_ABM.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F15C_ABM.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F15C_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F15C_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F15C_ABM.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F15C_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F15C_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F15C_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F15C_ABM.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F15C_ABM.Name = "Button_SHOP_CPN_F15C_ABM"
        Me.Button_SHOP_CPN_F15C_ABM.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F15C_ABM.TabIndex = 1375
        Me.Button_SHOP_CPN_F15C_ABM.TabStop = False
        Me.Button_SHOP_CPN_F15C_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F15C_ABM, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F15C_ABM.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F15C_ABM
        '
        Me.MetroSetCheckBox_CPN_F15C_ABM.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F15C_ABM.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F15C_ABM.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F15C_ABM.Checked = False
        Me.MetroSetCheckBox_CPN_F15C_ABM.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F15C_ABM.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F15C_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F15C_ABM.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F15C_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F15C_ABM.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F15C_ABM.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F15C_ABM.Name = "MetroSetCheckBox_CPN_F15C_ABM"
        Me.MetroSetCheckBox_CPN_F15C_ABM.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F15C_ABM.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F15C_ABM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F15C_ABM.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F15C_ABM.TabIndex = 1371
        Me.MetroSetCheckBox_CPN_F15C_ABM.TabStop = False
        Me.MetroSetCheckBox_CPN_F15C_ABM.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F15C_ABM.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F15C_ABM, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_F15C_AGB
        '
        Me.Button_STEAM_F15C_AGB.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_F15C_AGB.BackgroundImage = CType(resources.GetObject("Button_STEAM_F15C_AGB.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_F15C_AGB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_F15C_AGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_F15C_AGB.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F15C_AGB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_F15C_AGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F15C_AGB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_F15C_AGB.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_F15C_AGB.Name = "Button_STEAM_F15C_AGB"
        Me.Button_STEAM_F15C_AGB.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_F15C_AGB.TabIndex = 1625
        Me.Button_STEAM_F15C_AGB.TabStop = False
        Me.Button_STEAM_F15C_AGB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F15C_AGB, "Module Steam Shop Page")
        Me.Button_STEAM_F15C_AGB.UseVisualStyleBackColor = False
        '
        'Button_CPN_F15C_ABM
        '
        Me.Button_CPN_F15C_ABM.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F15C_ABM.BackgroundImage = My.Resources.Resources.MODULE_CPN_F15C_ABM
        Me.Button_CPN_F15C_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F15C_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F15C_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F15C_ABM.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F15C_ABM.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F15C_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F15C_ABM.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F15C_ABM.Name = "Button_CPN_F15C_ABM"
        Me.Button_CPN_F15C_ABM.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F15C_ABM.TabIndex = 1715
        Me.Button_CPN_F15C_ABM.TabStop = False
        Me.Button_CPN_F15C_ABM.Tag = "MODULE"
        Me.Button_CPN_F15C_ABM.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F15C_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F15C_ABM, "DCS: Aggressors Basic (F-15C) Campaign")
        Me.Button_CPN_F15C_ABM.UseVisualStyleBackColor = False
        '
        'Panel_CPN_L39ZA_KUR
        '
        Me.Panel_CPN_L39ZA_KUR.Controls.Add(Me.Button_INSTALL_CPN_L39Z_KUR)
        Me.Panel_CPN_L39ZA_KUR.Controls.Add(Me.Button_UNINSTALL_CPN_L39Z_KUR)
        Me.Panel_CPN_L39ZA_KUR.Controls.Add(Me.Button_MANUAL_CPN_L39Z_KUR)
        Me.Panel_CPN_L39ZA_KUR.Controls.Add(Me.Button_SHOP_CPN_L39Z_KUR)
        Me.Panel_CPN_L39ZA_KUR.Controls.Add(Me.MetroSetCheckBox_CPN_L39Z_KUR)
        Me.Panel_CPN_L39ZA_KUR.Controls.Add(Me.Button_STEAM_L39_KUR)
        Me.Panel_CPN_L39ZA_KUR.Controls.Add(Me.Button_CPN_L39Z_KUR)
        Me.Panel_CPN_L39ZA_KUR.Location = New System.Drawing.Point(807, 879)
        Me.Panel_CPN_L39ZA_KUR.Name = "Panel_CPN_L39ZA_KUR"
        Me.Panel_CPN_L39ZA_KUR.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_L39ZA_KUR.TabIndex = 1781
        Me.Panel_CPN_L39ZA_KUR.Tag = "DCS, L39ZA, CAUCASUS, Eagle Dynamics, PostWar"
        '
        'Button_INSTALL_CPN_L39Z_KUR
        '
        Me.Button_INSTALL_CPN_L39Z_KUR.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_L39Z_KUR.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_L39Z_KUR.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_L39Z_KUR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_L39Z_KUR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_L39Z_KUR.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_L39Z_KUR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_L39Z_KUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_L39Z_KUR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_L39Z_KUR.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_L39Z_KUR.Name = "Button_INSTALL_CPN_L39Z_KUR"
        Me.Button_INSTALL_CPN_L39Z_KUR.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_L39Z_KUR.TabIndex = 1378
        Me.Button_INSTALL_CPN_L39Z_KUR.TabStop = False
        Me.Button_INSTALL_CPN_L39Z_KUR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_L39Z_KUR, "Install Module")
        Me.Button_INSTALL_CPN_L39Z_KUR.UseVisualStyleBackColor = False
    End Sub
End Class
