Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.MetroSetCheckBox_CPN_CARM_FLG.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_CARM_FLG.TabIndex = 1401
        Me.MetroSetCheckBox_CPN_CARM_FLG.TabStop = False
        Me.MetroSetCheckBox_CPN_CARM_FLG.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_CARM_FLG.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_CARM_FLG, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_CARM_FLG
        '
        Me.Button_STEAM_CARM_FLG.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_CARM_FLG.BackgroundImage = CType(resources.GetObject("Button_STEAM_CARM_FLG.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_CARM_FLG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_CARM_FLG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_CARM_FLG.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_CARM_FLG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_CARM_FLG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_CARM_FLG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_CARM_FLG.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_CARM_FLG.Name = "Button_STEAM_CARM_FLG"
        Me.Button_STEAM_CARM_FLG.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_CARM_FLG.TabIndex = 1630
        Me.Button_STEAM_CARM_FLG.TabStop = False
        Me.Button_STEAM_CARM_FLG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_CARM_FLG, "Module Steam Shop Page")
        Me.Button_STEAM_CARM_FLG.UseVisualStyleBackColor = False
        '
        'Button_CPN_CARM_FLG
        '
        Me.Button_CPN_CARM_FLG.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_CARM_FLG.BackgroundImage = My.Resources.Resources.MODULE_CPN_CARM_FLG
        Me.Button_CPN_CARM_FLG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_CARM_FLG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_CARM_FLG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_CARM_FLG.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_CARM_FLG.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_CARM_FLG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_CARM_FLG.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_CARM_FLG.Name = "Button_CPN_CARM_FLG"
        Me.Button_CPN_CARM_FLG.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_CARM_FLG.TabIndex = 1744
        Me.Button_CPN_CARM_FLG.TabStop = False
        Me.Button_CPN_CARM_FLG.Tag = "MODULE"
        Me.Button_CPN_CARM_FLG.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_CARM_FLG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_CARM_FLG, "DCS: Frontlines Georgia (Combined Arms) Campaign")
        Me.Button_CPN_CARM_FLG.UseVisualStyleBackColor = False
        '
        'Panel_CPN_P51D_BNB
        '
        Me.Panel_CPN_P51D_BNB.Controls.Add(Me.Button_INSTALL_CPN_P51D_BNB)
        Me.Panel_CPN_P51D_BNB.Controls.Add(Me.Button_UNINSTALL_CPN_P51D_BNB)
        Me.Panel_CPN_P51D_BNB.Controls.Add(Me.Button_MANUAL_CPN_P51D_BNB)
        Me.Panel_CPN_P51D_BNB.Controls.Add(Me.Button_SHOP_CPN_P51D_BNB)
        Me.Panel_CPN_P51D_BNB.Controls.Add(Me.MetroSetCheckBox_CPN_P51D_BNB)
        Me.Panel_CPN_P51D_BNB.Controls.Add(Me.Button_STEAM_P51D_BNB)
        Me.Panel_CPN_P51D_BNB.Controls.Add(Me.Button_CPN_P51D_BNB)
        Me.Panel_CPN_P51D_BNB.Location = New System.Drawing.Point(606, 1171)
        Me.Panel_CPN_P51D_BNB.Name = "Panel_CPN_P51D_BNB"
        Me.Panel_CPN_P51D_BNB.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_P51D_BNB.TabIndex = 1778
        Me.Panel_CPN_P51D_BNB.Tag = "DCS, P51D, NORMANDY, Reflected, WW2"
        '
        'Button_INSTALL_CPN_P51D_BNB
        '
        Me.Button_INSTALL_CPN_P51D_BNB.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_P51D_BNB.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_P51D_BNB.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_P51D_BNB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_P51D_BNB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_P51D_BNB.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_P51D_BNB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_P51D_BNB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_P51D_BNB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_P51D_BNB.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_P51D_BNB.Name = "Button_INSTALL_CPN_P51D_BNB"
        Me.Button_INSTALL_CPN_P51D_BNB.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_P51D_BNB.TabIndex = 1408
        Me.Button_INSTALL_CPN_P51D_BNB.TabStop = False
        Me.Button_INSTALL_CPN_P51D_BNB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_P51D_BNB, "Install Module")
        Me.Button_INSTALL_CPN_P51D_BNB.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_P51D_BNB
        '
        Me.Button_UNINSTALL_CPN_P51D_BNB.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_P51D_BNB.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_P51D_BNB.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_P51D_BNB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_P51D_BNB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_P51D_BNB.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_P51D_BNB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_P51D_BNB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_P51D_BNB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_P51D_BNB.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_P51D_BNB.Name = "Button_UNINSTALL_CPN_P51D_BNB"
        Me.Button_UNINSTALL_CPN_P51D_BNB.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_P51D_BNB.TabIndex = 1409
        Me.Button_UNINSTALL_CPN_P51D_BNB.TabStop = False
        Me.Button_UNINSTALL_CPN_P51D_BNB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_P51D_BNB, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_P51D_BNB.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_P51D_BNB
        '
        Me.Button_MANUAL_CPN_P51D_BNB.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_P51D_BNB.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_P51D_BNB.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_P51D_BNB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_P51D_BNB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_P51D_BNB.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_P51D_BNB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_P51D_BNB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_P51D_BNB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_P51D_BNB.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_P51D_BNB.Name = "Button_MANUAL_CPN_P51D_BNB"
        Me.Button_MANUAL_CPN_P51D_BNB.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_P51D_BNB.TabIndex = 1410
        Me.Button_MANUAL_CPN_P51D_BNB.TabStop = False
        Me.Button_MANUAL_CPN_P51D_BNB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_P51D_BNB, "Module Manuals")
        Me.Button_MANUAL_CPN_P51D_BNB.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_P51D_BNB
        '
        Me.Button_SHOP_CPN_P51D_BNB.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_P51D_BNB.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_P51D_BNB.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_P51D_BNB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_P51D_BNB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_P51D_BNB.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_P51D_BNB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_P51D_BNB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_P51D_BNB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_P51D_BNB.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_P51D_BNB.Name = "Button_SHOP_CPN_P51D_BNB"
        Me.Button_SHOP_CPN_P51D_BNB.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_P51D_BNB.TabIndex = 1411
        Me.Button_SHOP_CPN_P51D_BNB.TabStop = False
        Me.Button_SHOP_CPN_P51D_BNB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_P51D_BNB, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_P51D_BNB.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_P51D_BNB
        '
        Me.MetroSetCheckBox_CPN_P51D_BNB.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_P51D_BNB.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_P51D_BNB.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_P51D_BNB.Checked = False
        Me.MetroSetCheckBox_CPN_P51D_BNB.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_P51D_BNB.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_P51D_BNB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_P51D_BNB.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_P51D_BNB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_P51D_BNB.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_P51D_BNB.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_P51D_BNB.Name = "MetroSetCheckBox_CPN_P51D_BNB"
        Me.MetroSetCheckBox_CPN_P51D_BNB.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_P51D_BNB.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_P51D_BNB.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_P51D_BNB.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_P51D_BNB.TabIndex = 1407
        Me.MetroSetCheckBox_CPN_P51D_BNB.TabStop = False
        Me.MetroSetCheckBox_CPN_P51D_BNB.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_P51D_BNB.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_P51D_BNB, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_P51D_BNB
        '
        Me.Button_STEAM_P51D_BNB.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_P51D_BNB.BackgroundImage = CType(resources.GetObject("Button_STEAM_P51D_BNB.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_P51D_BNB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_P51D_BNB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_P51D_BNB.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_P51D_BNB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_P51D_BNB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_P51D_BNB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_P51D_BNB.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_P51D_BNB.Name = "Button_STEAM_P51D_BNB"
        Me.Button_STEAM_P51D_BNB.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_P51D_BNB.TabIndex = 1631
        Me.Button_STEAM_P51D_BNB.TabStop = False
        Me.Button_STEAM_P51D_BNB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_P51D_BNB, "Module Steam Shop Page")
        Me.Button_STEAM_P51D_BNB.UseVisualStyleBackColor = False
        '
        'Button_CPN_P51D_BNB
        '
        Me.Button_CPN_P51D_BNB.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_P51D_BNB.BackgroundImage = My.Resources.Resources.MODULE_CPN_P51D_BNB
        Me.Button_CPN_P51D_BNB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_P51D_BNB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_P51D_BNB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_P51D_BNB.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_P51D_BNB.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_P51D_BNB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_P51D_BNB.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_P51D_BNB.Name = "Button_CPN_P51D_BNB"
        Me.Button_CPN_P51D_BNB.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_P51D_BNB.TabIndex = 1745
        Me.Button_CPN_P51D_BNB.TabStop = False
        Me.Button_CPN_P51D_BNB.Tag = "MODULE"
        Me.Button_CPN_P51D_BNB.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_P51D_BNB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_P51D_BNB, "DCS: Blue Nosed Bastards of Bodney (P-51D) Campaign")
        Me.Button_CPN_P51D_BNB.UseVisualStyleBackColor = False
        '
        'Panel_CPN_A10C_TEWv3
        '
        Me.Panel_CPN_A10C_TEWv3.Controls.Add(Me.Button_INSTALL_CPN_A10C_TEWv3)
        Me.Panel_CPN_A10C_TEWv3.Controls.Add(Me.Button_UNINSTALL_CPN_A10C_TEWv3)
        Me.Panel_CPN_A10C_TEWv3.Controls.Add(Me.Button_MANUAL_CPN_A10C_TEWv3)
        Me.Panel_CPN_A10C_TEWv3.Controls.Add(Me.Button_SHOP_CPN_A10C_TEWv3)
        Me.Panel_CPN_A10C_TEWv3.Controls.Add(Me.MetroSetCheckBox_CPN_A10C_TEWv3)
        Me.Panel_CPN_A10C_TEWv3.Controls.Add(Me.Button_STEAM_A10C_TEWv3)
        Me.Panel_CPN_A10C_TEWv3.Controls.Add(Me.Button_CPN_A10C_TEWv3)
        Me.Panel_CPN_A10C_TEWv3.Location = New System.Drawing.Point(807, 1171)
        Me.Panel_CPN_A10C_TEWv3.Name = "Panel_CPN_A10C_TEWv3"
        Me.Panel_CPN_A10C_TEWv3.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_A10C_TEWv3.TabIndex = 1777
        Me.Panel_CPN_A10C_TEWv3.Tag = "DCS, A10C, CAUCASUS, BalticDragon, Digital"
        '
        'Button_INSTALL_CPN_A10C_TEWv3
        '
        Me.Button_INSTALL_CPN_A10C_TEWv3.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_A10C_TEWv3.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_A10C_TEWv3.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_A10C_TEWv3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_A10C_TEWv3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_A10C_TEWv3.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_A10C_TEWv3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_A10C_TEWv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_A10C_TEWv3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_A10C_TEWv3.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_A10C_TEWv3.Name = "Button_INSTALL_CPN_A10C_TEWv3"
        Me.Button_INSTALL_CPN_A10C_TEWv3.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_A10C_TEWv3.TabIndex = 1414
        Me.Button_INSTALL_CPN_A10C_TEWv3.TabStop = False
        Me.Button_INSTALL_CPN_A10C_TEWv3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_A10C_TEWv3, "Install Module")
        Me.Button_INSTALL_CPN_A10C_TEWv3.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_A10C_TEWv3
        '
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_A10C_TEWv3.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.Name = "Button_UNINSTALL_CPN_A10C_TEWv3"
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.TabIndex = 1415
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.TabStop = False
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_A10C_TEWv3, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_A10C_TEWv3.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_A10C_TEWv3
        '
        Me.Button_MANUAL_CPN_A10C_TEWv3.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_A10C_TEWv3.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_A10C_TEWv3.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_A10C_TEWv3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_A10C_TEWv3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_A10C_TEWv3.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_A10C_TEWv3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_A10C_TEWv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_A10C_TEWv3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_A10C_TEWv3.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_A10C_TEWv3.Name = "Button_MANUAL_CPN_A10C_TEWv3"
        Me.Button_MANUAL_CPN_A10C_TEWv3.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_A10C_TEWv3.TabIndex = 1416
        Me.Button_MANUAL_CPN_A10C_TEWv3.TabStop = False
        Me.Button_MANUAL_CPN_A10C_TEWv3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_A10C_TEWv3, "Module Manuals")
        Me.Button_MANUAL_CPN_A10C_TEWv3.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_A10C_TEWv3
        '
        Me.Button_SHOP_CPN_A10C_TEWv3.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_A10C_TEWv3.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_A10C_TEWv3.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_A10C_TEWv3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_A10C_TEWv3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_A10C_TEWv3.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_A10C_TEWv3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_A10C_TEWv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_A10C_TEWv3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_A10C_TEWv3.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_A10C_TEWv3.Name = "Button_SHOP_CPN_A10C_TEWv3"
        Me.Button_SHOP_CPN_A10C_TEWv3.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_A10C_TEWv3.TabIndex = 1417
        Me.Button_SHOP_CPN_A10C_TEWv3.TabStop = False
        Me.Button_SHOP_CPN_A10C_TEWv3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_A10C_TEWv3, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_A10C_TEWv3.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_A10C_TEWv3
        '
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.Checked = False
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.Name = "MetroSetCheckBox_CPN_A10C_TEWv3"
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.TabIndex = 1413
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.TabStop = False
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_A10C_TEWv3.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_A10C_TEWv3, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_A10C_TEWv3
        '
        Me.Button_STEAM_A10C_TEWv3.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_A10C_TEWv3.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10C_TEWv3.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_A10C_TEWv3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_A10C_TEWv3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_A10C_TEWv3.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_A10C_TEWv3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_A10C_TEWv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_A10C_TEWv3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_A10C_TEWv3.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_A10C_TEWv3.Name = "Button_STEAM_A10C_TEWv3"
        Me.Button_STEAM_A10C_TEWv3.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_A10C_TEWv3.TabIndex = 1632
        Me.Button_STEAM_A10C_TEWv3.TabStop = False
        Me.Button_STEAM_A10C_TEWv3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_A10C_TEWv3, "Module Steam Shop Page")
        Me.Button_STEAM_A10C_TEWv3.UseVisualStyleBackColor = False
        '
        'Button_CPN_A10C_TEWv3
        '
        Me.Button_CPN_A10C_TEWv3.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_A10C_TEWv3.BackgroundImage = My.Resources.Resources.MODULE_CPN_A10C_TEWv3
        Me.Button_CPN_A10C_TEWv3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_A10C_TEWv3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_A10C_TEWv3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_A10C_TEWv3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_A10C_TEWv3.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_A10C_TEWv3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_A10C_TEWv3.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_A10C_TEWv3.Name = "Button_CPN_A10C_TEWv3"
        Me.Button_CPN_A10C_TEWv3.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_A10C_TEWv3.TabIndex = 1746
        Me.Button_CPN_A10C_TEWv3.TabStop = False
        Me.Button_CPN_A10C_TEWv3.Tag = "MODULE"
        Me.Button_CPN_A10C_TEWv3.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_A10C_TEWv3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_A10C_TEWv3, "DCS: The Enemy Within v3.0 (A-10C) Campaign")
        Me.Button_CPN_A10C_TEWv3.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F18_AGB
        '
        Me.Panel_CPN_F18_AGB.Controls.Add(Me.Button_INSTALL_CPN_F18C_ABM)
        Me.Panel_CPN_F18_AGB.Controls.Add(Me.Button_UNINSTALL_CPN_F18C_ABM)
        Me.Panel_CPN_F18_AGB.Controls.Add(Me.Button_MANUAL_CPN_F18C_ABM)
        Me.Panel_CPN_F18_AGB.Controls.Add(Me.Button_SHOP_CPN_F18C_ABM)
        Me.Panel_CPN_F18_AGB.Controls.Add(Me.MetroSetCheckBox_CPN_F18C_ABM)
        Me.Panel_CPN_F18_AGB.Controls.Add(Me.Button_STEAM_FA18_AGB)
        Me.Panel_CPN_F18_AGB.Controls.Add(Me.Button_CPN_F18C_ABM)
        Me.Panel_CPN_F18_AGB.Location = New System.Drawing.Point(1008, 1171)
        Me.Panel_CPN_F18_AGB.Name = "Panel_CPN_F18_AGB"
        Me.Panel_CPN_F18_AGB.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F18_AGB.TabIndex = 1776
        Me.Panel_CPN_F18_AGB.Tag = "DCS, F18C, NTTR, MapleFlag, Digital"
        '
        'Button_INSTALL_CPN_F18C_ABM
        '
        Me.Button_INSTALL_CPN_F18C_ABM.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F18C_ABM.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F18C_ABM.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F18C_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F18C_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F18C_ABM.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F18C_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F18C_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F18C_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F18C_ABM.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F18C_ABM.Name = "Button_INSTALL_CPN_F18C_ABM"
        Me.Button_INSTALL_CPN_F18C_ABM.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F18C_ABM.TabIndex = 1420
        Me.Button_INSTALL_CPN_F18C_ABM.TabStop = False
        Me.Button_INSTALL_CPN_F18C_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F18C_ABM, "Install Module")
        Me.Button_INSTALL_CPN_F18C_ABM.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F18C_ABM
        '
        Me.Button_UNINSTALL_CPN_F18C_ABM.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F18C_ABM.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F18C_ABM.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F18C_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F18C_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F18C_ABM.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F18C_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F18C_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F18C_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F18C_ABM.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F18C_ABM.Name = "Button_UNINSTALL_CPN_F18C_ABM"
        Me.Button_UNINSTALL_CPN_F18C_ABM.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F18C_ABM.TabIndex = 1421
        Me.Button_UNINSTALL_CPN_F18C_ABM.TabStop = False
        Me.Button_UNINSTALL_CPN_F18C_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F18C_ABM, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F18C_ABM.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F18C_ABM
        '
        Me.Button_MANUAL_CPN_F18C_ABM.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F18C_ABM.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F18C_ABM.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F18C_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F18C_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F18C_ABM.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F18C_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F18C_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F18C_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F18C_ABM.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F18C_ABM.Name = "Button_MANUAL_CPN_F18C_ABM"
        Me.Button_MANUAL_CPN_F18C_ABM.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F18C_ABM.TabIndex = 1422
        Me.Button_MANUAL_CPN_F18C_ABM.TabStop = False
        Me.Button_MANUAL_CPN_F18C_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F18C_ABM, "Module Manuals")
        Me.Button_MANUAL_CPN_F18C_ABM.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F18C_ABM
        '
        Me.Button_SHOP_CPN_F18C_ABM.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F18C_ABM.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F18C_ABM.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F18C_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F18C_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F18C_ABM.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F18C_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F18C_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F18C_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F18C_ABM.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F18C_ABM.Name = "Button_SHOP_CPN_F18C_ABM"
        Me.Button_SHOP_CPN_F18C_ABM.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F18C_ABM.TabIndex = 1423
        Me.Button_SHOP_CPN_F18C_ABM.TabStop = False
        Me.Button_SHOP_CPN_F18C_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F18C_ABM, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F18C_ABM.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F18C_ABM
        '
        Me.MetroSetCheckBox_CPN_F18C_ABM.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F18C_ABM.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F18C_ABM.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_ABM.Checked = False
        Me.MetroSetCheckBox_CPN_F18C_ABM.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_ABM.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F18C_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F18C_ABM.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_ABM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F18C_ABM.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F18C_ABM.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F18C_ABM.Name = "MetroSetCheckBox_CPN_F18C_ABM"
        Me.MetroSetCheckBox_CPN_F18C_ABM.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F18C_ABM.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F18C_ABM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F18C_ABM.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F18C_ABM.TabIndex = 1419
        Me.MetroSetCheckBox_CPN_F18C_ABM.TabStop = False
        Me.MetroSetCheckBox_CPN_F18C_ABM.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F18C_ABM.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F18C_ABM, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_FA18_AGB
        '
        Me.Button_STEAM_FA18_AGB.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_FA18_AGB.BackgroundImage = CType(resources.GetObject("Button_STEAM_FA18_AGB.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_FA18_AGB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_FA18_AGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_FA18_AGB.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FA18_AGB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_FA18_AGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FA18_AGB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_FA18_AGB.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_FA18_AGB.Name = "Button_STEAM_FA18_AGB"
        Me.Button_STEAM_FA18_AGB.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_FA18_AGB.TabIndex = 1633
        Me.Button_STEAM_FA18_AGB.TabStop = False
        Me.Button_STEAM_FA18_AGB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FA18_AGB, "Module Steam Shop Page")
        Me.Button_STEAM_FA18_AGB.UseVisualStyleBackColor = False
        '
        'Button_CPN_F18C_ABM
        '
        Me.Button_CPN_F18C_ABM.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F18C_ABM.BackgroundImage = My.Resources.Resources.MODULE_CPN_F18C_ABM
        Me.Button_CPN_F18C_ABM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F18C_ABM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F18C_ABM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F18C_ABM.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F18C_ABM.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F18C_ABM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F18C_ABM.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F18C_ABM.Name = "Button_CPN_F18C_ABM"
        Me.Button_CPN_F18C_ABM.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F18C_ABM.TabIndex = 1747
        Me.Button_CPN_F18C_ABM.TabStop = False
        Me.Button_CPN_F18C_ABM.Tag = "MODULE"
        Me.Button_CPN_F18C_ABM.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F18C_ABM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F18C_ABM, "DCS: Aggressors Basic (F/A-18C) Campaign")
        Me.Button_CPN_F18C_ABM.UseVisualStyleBackColor = False
        '
        'Panel_CPN_BF109K4_JAG
        '
        Me.Panel_CPN_BF109K4_JAG.Controls.Add(Me.Button_INSTALL_CPN_BF109_JAG)
        Me.Panel_CPN_BF109K4_JAG.Controls.Add(Me.Button_UNINSTALL_CPN_BF109_JAG)
        Me.Panel_CPN_BF109K4_JAG.Controls.Add(Me.Button_MANUAL_CPN_BF109_JAG)
        Me.Panel_CPN_BF109K4_JAG.Controls.Add(Me.Button_SHOP_CPN_BF109_JAG)
        Me.Panel_CPN_BF109K4_JAG.Controls.Add(Me.MetroSetCheckBox_CPN_BF109_JAG)
        Me.Panel_CPN_BF109K4_JAG.Controls.Add(Me.Button_STEAM_BF109_JAG)
        Me.Panel_CPN_BF109K4_JAG.Controls.Add(Me.Button_CPN_BF109_JAG)
        Me.Panel_CPN_BF109K4_JAG.Location = New System.Drawing.Point(3, 1463)
        Me.Panel_CPN_BF109K4_JAG.Name = "Panel_CPN_BF109K4_JAG"
        Me.Panel_CPN_BF109K4_JAG.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_BF109K4_JAG.TabIndex = 1775
        Me.Panel_CPN_BF109K4_JAG.Tag = "DCS, BF109K4, NORMANDY, Reflected, WW2"
        '
        'Button_INSTALL_CPN_BF109_JAG
        '
        Me.Button_INSTALL_CPN_BF109_JAG.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_BF109_JAG.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_BF109_JAG.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_BF109_JAG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_BF109_JAG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_BF109_JAG.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_BF109_JAG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_BF109_JAG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_BF109_JAG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_BF109_JAG.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_BF109_JAG.Name = "Button_INSTALL_CPN_BF109_JAG"
        Me.Button_INSTALL_CPN_BF109_JAG.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_BF109_JAG.TabIndex = 1426
        Me.Button_INSTALL_CPN_BF109_JAG.TabStop = False
        Me.Button_INSTALL_CPN_BF109_JAG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_BF109_JAG, "Install Module")
        Me.Button_INSTALL_CPN_BF109_JAG.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_BF109_JAG
        '
        Me.Button_UNINSTALL_CPN_BF109_JAG.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_BF109_JAG.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_BF109_JAG.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_BF109_JAG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_BF109_JAG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_BF109_JAG.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_BF109_JAG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_BF109_JAG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_BF109_JAG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_BF109_JAG.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_BF109_JAG.Name = "Button_UNINSTALL_CPN_BF109_JAG"
        Me.Button_UNINSTALL_CPN_BF109_JAG.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_BF109_JAG.TabIndex = 1427
        Me.Button_UNINSTALL_CPN_BF109_JAG.TabStop = False
        Me.Button_UNINSTALL_CPN_BF109_JAG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_BF109_JAG, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_BF109_JAG.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_BF109_JAG
        '
        Me.Button_MANUAL_CPN_BF109_JAG.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_BF109_JAG.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_BF109_JAG.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_BF109_JAG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_BF109_JAG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_BF109_JAG.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_BF109_JAG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_BF109_JAG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_BF109_JAG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_BF109_JAG.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_BF109_JAG.Name = "Button_MANUAL_CPN_BF109_JAG"
        Me.Button_MANUAL_CPN_BF109_JAG.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_BF109_JAG.TabIndex = 1428
        Me.Button_MANUAL_CPN_BF109_JAG.TabStop = False
        Me.Button_MANUAL_CPN_BF109_JAG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_BF109_JAG, "Module Manuals")
        Me.Button_MANUAL_CPN_BF109_JAG.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_BF109_JAG
        '
        Me.Button_SHOP_CPN_BF109_JAG.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_BF109_JAG.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_BF109_JAG.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_BF109_JAG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_BF109_JAG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_BF109_JAG.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_BF109_JAG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_BF109_JAG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_BF109_JAG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_BF109_JAG.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_BF109_JAG.Name = "Button_SHOP_CPN_BF109_JAG"
        Me.Button_SHOP_CPN_BF109_JAG.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_BF109_JAG.TabIndex = 1429
        Me.Button_SHOP_CPN_BF109_JAG.TabStop = False
        Me.Button_SHOP_CPN_BF109_JAG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_BF109_JAG, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_BF109_JAG.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_BF109_JAG
        '
        Me.MetroSetCheckBox_CPN_BF109_JAG.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_BF109_JAG.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_BF109_JAG.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_BF109_JAG.Checked = False
        Me.MetroSetCheckBox_CPN_BF109_JAG.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_BF109_JAG.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_BF109_JAG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_BF109_JAG.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_BF109_JAG.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_BF109_JAG.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_BF109_JAG.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_BF109_JAG.Name = "MetroSetCheckBox_CPN_BF109_JAG"
        Me.MetroSetCheckBox_CPN_BF109_JAG.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_BF109_JAG.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_BF109_JAG.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_BF109_JAG.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_BF109_JAG.TabIndex = 1425
        Me.MetroSetCheckBox_CPN_BF109_JAG.TabStop = False
        Me.MetroSetCheckBox_CPN_BF109_JAG.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_BF109_JAG.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_BF109_JAG, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_BF109_JAG
        '
        Me.Button_STEAM_BF109_JAG.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_BF109_JAG.BackgroundImage = CType(resources.GetObject("Button_STEAM_BF109_JAG.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_BF109_JAG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_BF109_JAG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_BF109_JAG.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_BF109_JAG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_BF109_JAG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_BF109_JAG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_BF109_JAG.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_BF109_JAG.Name = "Button_STEAM_BF109_JAG"
        Me.Button_STEAM_BF109_JAG.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_BF109_JAG.TabIndex = 1634
        Me.Button_STEAM_BF109_JAG.TabStop = False
        Me.Button_STEAM_BF109_JAG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_BF109_JAG, "Module Steam Shop Page")
        Me.Button_STEAM_BF109_JAG.UseVisualStyleBackColor = False
        '
        'Button_CPN_BF109_JAG
        '
        Me.Button_CPN_BF109_JAG.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_BF109_JAG.BackgroundImage = My.Resources.Resources.MODULE_CPN_BF109_JAG
        Me.Button_CPN_BF109_JAG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_BF109_JAG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_BF109_JAG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_BF109_JAG.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_BF109_JAG.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_BF109_JAG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_BF109_JAG.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_BF109_JAG.Name = "Button_CPN_BF109_JAG"
        Me.Button_CPN_BF109_JAG.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_BF109_JAG.TabIndex = 1741
        Me.Button_CPN_BF109_JAG.TabStop = False
        Me.Button_CPN_BF109_JAG.Tag = "MODULE"
        Me.Button_CPN_BF109_JAG.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_BF109_JAG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_BF109_JAG, "DCS: Jagdflieger (BF-109K4) Campaign")
        Me.Button_CPN_BF109_JAG.UseVisualStyleBackColor = False
        '
        'Panel_CPN_UH1H_WA
        '
        Me.Panel_CPN_UH1H_WA.Controls.Add(Me.Button_INSTALL_CPN_UH1H_WAP)
        Me.Panel_CPN_UH1H_WA.Controls.Add(Me.Button_UNINSTALL_CPN_UH1H_WAP)
        Me.Panel_CPN_UH1H_WA.Controls.Add(Me.Button_MANUAL_CPN_UH1H_WAP)
        Me.Panel_CPN_UH1H_WA.Controls.Add(Me.Button_SHOP_CPN_UH1H_WAP)
        Me.Panel_CPN_UH1H_WA.Controls.Add(Me.MetroSetCheckBox_CPN_UH1H_WAP)
        Me.Panel_CPN_UH1H_WA.Controls.Add(Me.Button_STEAM_UH1H_WAP)
        Me.Panel_CPN_UH1H_WA.Controls.Add(Me.Button_CPN_UH1H_WAP)
        Me.Panel_CPN_UH1H_WA.Location = New System.Drawing.Point(204, 1463)
        Me.Panel_CPN_UH1H_WA.Name = "Panel_CPN_UH1H_WA"
        Me.Panel_CPN_UH1H_WA.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_UH1H_WA.TabIndex = 1775
        Me.Panel_CPN_UH1H_WA.Tag = "DCS, UH1H, CAUCASUS, LLHMD, PostWar"
        '
        'Button_INSTALL_CPN_UH1H_WAP
        '
        Me.Button_INSTALL_CPN_UH1H_WAP.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_UH1H_WAP.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_UH1H_WAP.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_UH1H_WAP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_UH1H_WAP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_UH1H_WAP.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_UH1H_WAP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_UH1H_WAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_UH1H_WAP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_UH1H_WAP.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_UH1H_WAP.Name = "Button_INSTALL_CPN_UH1H_WAP"
        Me.Button_INSTALL_CPN_UH1H_WAP.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_UH1H_WAP.TabIndex = 1432
    End Sub

End Class
