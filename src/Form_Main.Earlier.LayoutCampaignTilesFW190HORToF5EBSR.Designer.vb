Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart29()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.MetroSetCheckBox_CPN_F18C_ROC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F18C_ROC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F18C_ROC, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_STEAM_FA18_RONE.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_FA18_RONE.BackgroundImage = CType(resources.GetObject("Button_STEAM_FA18_RONE.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_FA18_RONE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_FA18_RONE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_FA18_RONE.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FA18_RONE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_FA18_RONE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FA18_RONE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_FA18_RONE.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_FA18_RONE.Name = "Button_STEAM_FA18_RONE"
        Me.Button_STEAM_FA18_RONE.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_FA18_RONE.TabIndex = 1639
        Me.Button_STEAM_FA18_RONE.TabStop = False
        Me.Button_STEAM_FA18_RONE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FA18_RONE, "Module Steam Shop Page")
        Me.Button_STEAM_FA18_RONE.UseVisualStyleBackColor = False
        '
        'Button_CPN_F18C_ROC
        '
        Me.Button_CPN_F18C_ROC.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F18C_ROC.BackgroundImage = My.Resources.Resources.MODULE_CPN_F18C_ROC
        Me.Button_CPN_F18C_ROC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F18C_ROC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F18C_ROC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F18C_ROC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F18C_ROC.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F18C_ROC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F18C_ROC.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F18C_ROC.Name = "Button_CPN_F18C_ROC"
        Me.Button_CPN_F18C_ROC.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F18C_ROC.TabIndex = 1731
        Me.Button_CPN_F18C_ROC.TabStop = False
        Me.Button_CPN_F18C_ROC.Tag = "MODULE"
        Me.Button_CPN_F18C_ROC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F18C_ROC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F18C_ROC, "DCS: Raven One (F/A-18C) Campaign")
        Me.Button_CPN_F18C_ROC.UseVisualStyleBackColor = False
        '
        'Panel_CPN_FW190A8_HOR
        '
        Me.Panel_CPN_FW190A8_HOR.Controls.Add(Me.Button_INSTALL_CPN_FW190A8_HOR)
        Me.Panel_CPN_FW190A8_HOR.Controls.Add(Me.Button_UNINSTALL_CPN_FW190A8_HOR)
        Me.Panel_CPN_FW190A8_HOR.Controls.Add(Me.Button_MANUAL_CPN_FW190A8_HOR)
        Me.Panel_CPN_FW190A8_HOR.Controls.Add(Me.Button_SHOP_CPN_FW190A8_HOR)
        Me.Panel_CPN_FW190A8_HOR.Controls.Add(Me.MetroSetCheckBox_CPN_FW190A8_HOR)
        Me.Panel_CPN_FW190A8_HOR.Controls.Add(Me.Button_STEAM_FW190_HOR)
        Me.Panel_CPN_FW190A8_HOR.Controls.Add(Me.Button_CPN_FW190A8_HOR)
        Me.Panel_CPN_FW190A8_HOR.Location = New System.Drawing.Point(3, 1755)
        Me.Panel_CPN_FW190A8_HOR.Name = "Panel_CPN_FW190A8_HOR"
        Me.Panel_CPN_FW190A8_HOR.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_FW190A8_HOR.TabIndex = 1772
        Me.Panel_CPN_FW190A8_HOR.Tag = "DCS, FW190A8, CHANNEL, Reflected, WW2"
        '
        'Button_INSTALL_CPN_FW190A8_HOR
        '
        Me.Button_INSTALL_CPN_FW190A8_HOR.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_FW190A8_HOR.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_FW190A8_HOR.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_FW190A8_HOR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_FW190A8_HOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_FW190A8_HOR.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_FW190A8_HOR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_FW190A8_HOR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_FW190A8_HOR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_FW190A8_HOR.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_FW190A8_HOR.Name = "Button_INSTALL_CPN_FW190A8_HOR"
        Me.Button_INSTALL_CPN_FW190A8_HOR.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_FW190A8_HOR.TabIndex = 1462
        Me.Button_INSTALL_CPN_FW190A8_HOR.TabStop = False
        Me.Button_INSTALL_CPN_FW190A8_HOR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_FW190A8_HOR, "Install Module")
        Me.Button_INSTALL_CPN_FW190A8_HOR.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_FW190A8_HOR
        '
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_FW190A8_HOR.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.Name = "Button_UNINSTALL_CPN_FW190A8_HOR"
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.TabIndex = 1463
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.TabStop = False
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_FW190A8_HOR, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_FW190A8_HOR.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_FW190A8_HOR
        '
        Me.Button_MANUAL_CPN_FW190A8_HOR.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_FW190A8_HOR.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_FW190A8_HOR.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_FW190A8_HOR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_FW190A8_HOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_FW190A8_HOR.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_FW190A8_HOR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_FW190A8_HOR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_FW190A8_HOR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_FW190A8_HOR.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_FW190A8_HOR.Name = "Button_MANUAL_CPN_FW190A8_HOR"
        Me.Button_MANUAL_CPN_FW190A8_HOR.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_FW190A8_HOR.TabIndex = 1464
        Me.Button_MANUAL_CPN_FW190A8_HOR.TabStop = False
        Me.Button_MANUAL_CPN_FW190A8_HOR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_FW190A8_HOR, "Module Manuals")
        Me.Button_MANUAL_CPN_FW190A8_HOR.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_FW190A8_HOR
        '
        Me.Button_SHOP_CPN_FW190A8_HOR.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_FW190A8_HOR.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_FW190A8_HOR.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_FW190A8_HOR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_FW190A8_HOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_FW190A8_HOR.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_FW190A8_HOR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_FW190A8_HOR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_FW190A8_HOR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_FW190A8_HOR.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_FW190A8_HOR.Name = "Button_SHOP_CPN_FW190A8_HOR"
        Me.Button_SHOP_CPN_FW190A8_HOR.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_FW190A8_HOR.TabIndex = 1465
        Me.Button_SHOP_CPN_FW190A8_HOR.TabStop = False
        Me.Button_SHOP_CPN_FW190A8_HOR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_FW190A8_HOR, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_FW190A8_HOR.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_FW190A8_HOR
        '
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.Checked = False
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.Name = "MetroSetCheckBox_CPN_FW190A8_HOR"
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.TabIndex = 1461
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.TabStop = False
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_FW190A8_HOR.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_FW190A8_HOR, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_FW190_HOR
        '
        Me.Button_STEAM_FW190_HOR.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_FW190_HOR.BackgroundImage = CType(resources.GetObject("Button_STEAM_FW190_HOR.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_FW190_HOR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_FW190_HOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_FW190_HOR.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FW190_HOR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_FW190_HOR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FW190_HOR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_FW190_HOR.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_FW190_HOR.Name = "Button_STEAM_FW190_HOR"
        Me.Button_STEAM_FW190_HOR.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_FW190_HOR.TabIndex = 1640
        Me.Button_STEAM_FW190_HOR.TabStop = False
        Me.Button_STEAM_FW190_HOR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FW190_HOR, "Module Steam Shop Page")
        Me.Button_STEAM_FW190_HOR.UseVisualStyleBackColor = False
        '
        'Button_CPN_FW190A8_HOR
        '
        Me.Button_CPN_FW190A8_HOR.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_FW190A8_HOR.BackgroundImage = My.Resources.Resources.MODULE_CPN_FW190_HOR
        Me.Button_CPN_FW190A8_HOR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_FW190A8_HOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_FW190A8_HOR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_FW190A8_HOR.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_FW190A8_HOR.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_FW190A8_HOR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_FW190A8_HOR.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_FW190A8_HOR.Name = "Button_CPN_FW190A8_HOR"
        Me.Button_CPN_FW190A8_HOR.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_FW190A8_HOR.TabIndex = 1740
        Me.Button_CPN_FW190A8_HOR.TabStop = False
        Me.Button_CPN_FW190A8_HOR.Tag = "MODULE"
        Me.Button_CPN_FW190A8_HOR.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_FW190A8_HOR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_FW190A8_HOR, "DCS: Horrido! (FW-190A8) Campaign")
        Me.Button_CPN_FW190A8_HOR.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F14_ZN5
        '
        Me.Panel_CPN_F14_ZN5.Controls.Add(Me.Button_INSTALL_CPN_F14A_ZN5)
        Me.Panel_CPN_F14_ZN5.Controls.Add(Me.Button_UNINSTALL_CPN_F14A_ZN5)
        Me.Panel_CPN_F14_ZN5.Controls.Add(Me.Button_MANUAL_CPN_F14A_ZN5)
        Me.Panel_CPN_F14_ZN5.Controls.Add(Me.Button_SHOP_CPN_F14A_ZN5)
        Me.Panel_CPN_F14_ZN5.Controls.Add(Me.MetroSetCheckBox_CPN_F14A_ZN5)
        Me.Panel_CPN_F14_ZN5.Controls.Add(Me.Button_STEAM_F14_ZN5)
        Me.Panel_CPN_F14_ZN5.Controls.Add(Me.Button_CPN_F14A_ZN5)
        Me.Panel_CPN_F14_ZN5.Location = New System.Drawing.Point(204, 1755)
        Me.Panel_CPN_F14_ZN5.Name = "Panel_CPN_F14_ZN5"
        Me.Panel_CPN_F14_ZN5.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F14_ZN5.TabIndex = 1772
        Me.Panel_CPN_F14_ZN5.Tag = "DCS, F14AB, NTTR, Reflected, Digital"
        '
        'Button_INSTALL_CPN_F14A_ZN5
        '
        Me.Button_INSTALL_CPN_F14A_ZN5.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F14A_ZN5.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F14A_ZN5.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F14A_ZN5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F14A_ZN5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F14A_ZN5.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F14A_ZN5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F14A_ZN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F14A_ZN5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F14A_ZN5.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F14A_ZN5.Name = "Button_INSTALL_CPN_F14A_ZN5"
        Me.Button_INSTALL_CPN_F14A_ZN5.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F14A_ZN5.TabIndex = 1468
        Me.Button_INSTALL_CPN_F14A_ZN5.TabStop = False
        Me.Button_INSTALL_CPN_F14A_ZN5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F14A_ZN5, "Install Module")
        Me.Button_INSTALL_CPN_F14A_ZN5.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F14A_ZN5
        '
        Me.Button_UNINSTALL_CPN_F14A_ZN5.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F14A_ZN5.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F14A_ZN5.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F14A_ZN5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F14A_ZN5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F14A_ZN5.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F14A_ZN5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F14A_ZN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F14A_ZN5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F14A_ZN5.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F14A_ZN5.Name = "Button_UNINSTALL_CPN_F14A_ZN5"
        Me.Button_UNINSTALL_CPN_F14A_ZN5.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F14A_ZN5.TabIndex = 1469
        Me.Button_UNINSTALL_CPN_F14A_ZN5.TabStop = False
        Me.Button_UNINSTALL_CPN_F14A_ZN5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F14A_ZN5, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F14A_ZN5.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F14A_ZN5
        '
        Me.Button_MANUAL_CPN_F14A_ZN5.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F14A_ZN5.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F14A_ZN5.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F14A_ZN5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F14A_ZN5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F14A_ZN5.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F14A_ZN5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F14A_ZN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F14A_ZN5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F14A_ZN5.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F14A_ZN5.Name = "Button_MANUAL_CPN_F14A_ZN5"
        Me.Button_MANUAL_CPN_F14A_ZN5.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F14A_ZN5.TabIndex = 1470
        Me.Button_MANUAL_CPN_F14A_ZN5.TabStop = False
        Me.Button_MANUAL_CPN_F14A_ZN5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F14A_ZN5, "Module Manuals")
        Me.Button_MANUAL_CPN_F14A_ZN5.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F14A_ZN5
        '
        Me.Button_SHOP_CPN_F14A_ZN5.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F14A_ZN5.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F14A_ZN5.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F14A_ZN5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F14A_ZN5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F14A_ZN5.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F14A_ZN5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F14A_ZN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F14A_ZN5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F14A_ZN5.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F14A_ZN5.Name = "Button_SHOP_CPN_F14A_ZN5"
        Me.Button_SHOP_CPN_F14A_ZN5.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F14A_ZN5.TabIndex = 1471
        Me.Button_SHOP_CPN_F14A_ZN5.TabStop = False
        Me.Button_SHOP_CPN_F14A_ZN5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F14A_ZN5, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F14A_ZN5.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F14A_ZN5
        '
        Me.MetroSetCheckBox_CPN_F14A_ZN5.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F14A_ZN5.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F14A_ZN5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F14A_ZN5.Checked = False
        Me.MetroSetCheckBox_CPN_F14A_ZN5.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F14A_ZN5.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F14A_ZN5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F14A_ZN5.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F14A_ZN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F14A_ZN5.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F14A_ZN5.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F14A_ZN5.Name = "MetroSetCheckBox_CPN_F14A_ZN5"
        Me.MetroSetCheckBox_CPN_F14A_ZN5.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F14A_ZN5.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F14A_ZN5.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F14A_ZN5.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F14A_ZN5.TabIndex = 1467
        Me.MetroSetCheckBox_CPN_F14A_ZN5.TabStop = False
        Me.MetroSetCheckBox_CPN_F14A_ZN5.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F14A_ZN5.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F14A_ZN5, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_F14_ZN5
        '
        Me.Button_STEAM_F14_ZN5.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_F14_ZN5.BackgroundImage = CType(resources.GetObject("Button_STEAM_F14_ZN5.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_F14_ZN5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_F14_ZN5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_F14_ZN5.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F14_ZN5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_F14_ZN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F14_ZN5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_F14_ZN5.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_F14_ZN5.Name = "Button_STEAM_F14_ZN5"
        Me.Button_STEAM_F14_ZN5.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_F14_ZN5.TabIndex = 1641
        Me.Button_STEAM_F14_ZN5.TabStop = False
        Me.Button_STEAM_F14_ZN5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F14_ZN5, "Module Steam Shop Page")
        Me.Button_STEAM_F14_ZN5.UseVisualStyleBackColor = False
        '
        'Button_CPN_F14A_ZN5
        '
        Me.Button_CPN_F14A_ZN5.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F14A_ZN5.BackgroundImage = My.Resources.Resources.MODULE_CPN_F14A_ZN5
        Me.Button_CPN_F14A_ZN5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F14A_ZN5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F14A_ZN5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F14A_ZN5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F14A_ZN5.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F14A_ZN5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F14A_ZN5.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F14A_ZN5.Name = "Button_CPN_F14A_ZN5"
        Me.Button_CPN_F14A_ZN5.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F14A_ZN5.TabIndex = 1738
        Me.Button_CPN_F14A_ZN5.TabStop = False
        Me.Button_CPN_F14A_ZN5.Tag = "MODULE"
        Me.Button_CPN_F14A_ZN5.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F14A_ZN5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F14A_ZN5, "DCS: Zone 5 (F-14A) Campaign")
        Me.Button_CPN_F14A_ZN5.UseVisualStyleBackColor = False
        '
        'Panel_CPN_AV8B_SW
        '
        Me.Panel_CPN_AV8B_SW.Controls.Add(Me.Button_INSTALL_CPN_AV8B_SWC)
        Me.Panel_CPN_AV8B_SW.Controls.Add(Me.Button_UNINSTALL_CPN_AV8B_SWC)
        Me.Panel_CPN_AV8B_SW.Controls.Add(Me.Button_MANUAL_CPN_AV8B_SWC)
        Me.Panel_CPN_AV8B_SW.Controls.Add(Me.Button_SHOP_CPN_AV8B_SWC)
        Me.Panel_CPN_AV8B_SW.Controls.Add(Me.MetroSetCheckBox_CPN_AV8B_SWC)
        Me.Panel_CPN_AV8B_SW.Controls.Add(Me.Button_STEAM_AV8B_SWC)
        Me.Panel_CPN_AV8B_SW.Controls.Add(Me.Button_CPN_AV8B_SWC)
        Me.Panel_CPN_AV8B_SW.Location = New System.Drawing.Point(405, 1755)
        Me.Panel_CPN_AV8B_SW.Name = "Panel_CPN_AV8B_SW"
        Me.Panel_CPN_AV8B_SW.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_AV8B_SW.TabIndex = 1772
        Me.Panel_CPN_AV8B_SW.Tag = "DCS, AV8B, CAUCASUS, Eagle86, Digital"
        '
        'Button_INSTALL_CPN_AV8B_SWC
        '
        Me.Button_INSTALL_CPN_AV8B_SWC.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_AV8B_SWC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_AV8B_SWC.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_AV8B_SWC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_AV8B_SWC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_AV8B_SWC.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_AV8B_SWC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_AV8B_SWC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_AV8B_SWC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_AV8B_SWC.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_AV8B_SWC.Name = "Button_INSTALL_CPN_AV8B_SWC"
        Me.Button_INSTALL_CPN_AV8B_SWC.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_AV8B_SWC.TabIndex = 1474
        Me.Button_INSTALL_CPN_AV8B_SWC.TabStop = False
        Me.Button_INSTALL_CPN_AV8B_SWC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_AV8B_SWC, "Install Module")
        Me.Button_INSTALL_CPN_AV8B_SWC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_AV8B_SWC
        '
        Me.Button_UNINSTALL_CPN_AV8B_SWC.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_AV8B_SWC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_AV8B_SWC.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_AV8B_SWC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_AV8B_SWC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_AV8B_SWC.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_AV8B_SWC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_AV8B_SWC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_AV8B_SWC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_AV8B_SWC.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_AV8B_SWC.Name = "Button_UNINSTALL_CPN_AV8B_SWC"
        Me.Button_UNINSTALL_CPN_AV8B_SWC.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_AV8B_SWC.TabIndex = 1475
        Me.Button_UNINSTALL_CPN_AV8B_SWC.TabStop = False
        Me.Button_UNINSTALL_CPN_AV8B_SWC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_AV8B_SWC, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_AV8B_SWC.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_AV8B_SWC
        '
        Me.Button_MANUAL_CPN_AV8B_SWC.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_AV8B_SWC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_AV8B_SWC.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_AV8B_SWC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_AV8B_SWC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_AV8B_SWC.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_AV8B_SWC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_AV8B_SWC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_AV8B_SWC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_AV8B_SWC.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_AV8B_SWC.Name = "Button_MANUAL_CPN_AV8B_SWC"
        Me.Button_MANUAL_CPN_AV8B_SWC.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_AV8B_SWC.TabIndex = 1476
        Me.Button_MANUAL_CPN_AV8B_SWC.TabStop = False
        Me.Button_MANUAL_CPN_AV8B_SWC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_AV8B_SWC, "Module Manuals")
        Me.Button_MANUAL_CPN_AV8B_SWC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_AV8B_SWC
        '
        Me.Button_SHOP_CPN_AV8B_SWC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_AV8B_SWC.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_AV8B_SWC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_AV8B_SWC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_AV8B_SWC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_AV8B_SWC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_AV8B_SWC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_AV8B_SWC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_AV8B_SWC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_AV8B_SWC.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_AV8B_SWC.Name = "Button_SHOP_CPN_AV8B_SWC"
        Me.Button_SHOP_CPN_AV8B_SWC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_AV8B_SWC.TabIndex = 1477
        Me.Button_SHOP_CPN_AV8B_SWC.TabStop = False
        Me.Button_SHOP_CPN_AV8B_SWC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_AV8B_SWC, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_AV8B_SWC.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_AV8B_SWC
        '
        Me.MetroSetCheckBox_CPN_AV8B_SWC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_AV8B_SWC.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_AV8B_SWC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AV8B_SWC.Checked = False
        Me.MetroSetCheckBox_CPN_AV8B_SWC.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AV8B_SWC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_AV8B_SWC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_AV8B_SWC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_AV8B_SWC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_AV8B_SWC.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_AV8B_SWC.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_AV8B_SWC.Name = "MetroSetCheckBox_CPN_AV8B_SWC"
        Me.MetroSetCheckBox_CPN_AV8B_SWC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_AV8B_SWC.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_AV8B_SWC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_AV8B_SWC.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_AV8B_SWC.TabIndex = 1473
        Me.MetroSetCheckBox_CPN_AV8B_SWC.TabStop = False
        Me.MetroSetCheckBox_CPN_AV8B_SWC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_AV8B_SWC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_AV8B_SWC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_AV8B_SWC
        '
        Me.Button_STEAM_AV8B_SWC.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_AV8B_SWC.BackgroundImage = CType(resources.GetObject("Button_STEAM_AV8B_SWC.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_AV8B_SWC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_AV8B_SWC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_AV8B_SWC.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_AV8B_SWC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_AV8B_SWC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_AV8B_SWC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_AV8B_SWC.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_AV8B_SWC.Name = "Button_STEAM_AV8B_SWC"
        Me.Button_STEAM_AV8B_SWC.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_AV8B_SWC.TabIndex = 1642
        Me.Button_STEAM_AV8B_SWC.TabStop = False
        Me.Button_STEAM_AV8B_SWC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_AV8B_SWC, "Module Steam Shop Page")
        Me.Button_STEAM_AV8B_SWC.UseVisualStyleBackColor = False
        '
        'Button_CPN_AV8B_SWC
        '
        Me.Button_CPN_AV8B_SWC.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_AV8B_SWC.BackgroundImage = My.Resources.Resources.MODULE_CPN_AV8B_SWC
        Me.Button_CPN_AV8B_SWC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_AV8B_SWC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_AV8B_SWC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_AV8B_SWC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_AV8B_SWC.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_AV8B_SWC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_AV8B_SWC.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_AV8B_SWC.Name = "Button_CPN_AV8B_SWC"
        Me.Button_CPN_AV8B_SWC.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_AV8B_SWC.TabIndex = 1737
        Me.Button_CPN_AV8B_SWC.TabStop = False
        Me.Button_CPN_AV8B_SWC.Tag = "MODULE"
        Me.Button_CPN_AV8B_SWC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_AV8B_SWC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_AV8B_SWC, "DCS: Sky warrior (AV-8B) Campaign")
        Me.Button_CPN_AV8B_SWC.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F18_OPON
        '
        Me.Panel_CPN_F18_OPON.Controls.Add(Me.Button_INSTALL_CPN_F18C_OPC)
        Me.Panel_CPN_F18_OPON.Controls.Add(Me.Button_UNINSTALL_CPN_F18C_OPC)
        Me.Panel_CPN_F18_OPON.Controls.Add(Me.Button_MANUAL_CPN_F18C_OPC)
        Me.Panel_CPN_F18_OPON.Controls.Add(Me.Button_SHOP_CPN_F18C_OPC)
        Me.Panel_CPN_F18_OPON.Controls.Add(Me.MetroSetCheckBox_CPN_F18C_OPC)
        Me.Panel_CPN_F18_OPON.Controls.Add(Me.Button_STEAM_FA18_OPON)
        Me.Panel_CPN_F18_OPON.Controls.Add(Me.Button_CPN_F18C_OPC)
        Me.Panel_CPN_F18_OPON.Location = New System.Drawing.Point(606, 1755)
        Me.Panel_CPN_F18_OPON.Name = "Panel_CPN_F18_OPON"
        Me.Panel_CPN_F18_OPON.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F18_OPON.TabIndex = 1772
        Me.Panel_CPN_F18_OPON.Tag = "DCS, F18C, CAUCASUS, BalticDragon, Digital"
        '
        'Button_INSTALL_CPN_F18C_OPC
        '
        Me.Button_INSTALL_CPN_F18C_OPC.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F18C_OPC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F18C_OPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F18C_OPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F18C_OPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F18C_OPC.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F18C_OPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F18C_OPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F18C_OPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F18C_OPC.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F18C_OPC.Name = "Button_INSTALL_CPN_F18C_OPC"
        Me.Button_INSTALL_CPN_F18C_OPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F18C_OPC.TabIndex = 1480
        Me.Button_INSTALL_CPN_F18C_OPC.TabStop = False
        Me.Button_INSTALL_CPN_F18C_OPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F18C_OPC, "Install Module")
        Me.Button_INSTALL_CPN_F18C_OPC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F18C_OPC
        '
        Me.Button_UNINSTALL_CPN_F18C_OPC.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F18C_OPC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F18C_OPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F18C_OPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F18C_OPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F18C_OPC.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F18C_OPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F18C_OPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F18C_OPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F18C_OPC.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F18C_OPC.Name = "Button_UNINSTALL_CPN_F18C_OPC"
        Me.Button_UNINSTALL_CPN_F18C_OPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F18C_OPC.TabIndex = 1481
        Me.Button_UNINSTALL_CPN_F18C_OPC.TabStop = False
        Me.Button_UNINSTALL_CPN_F18C_OPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F18C_OPC, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F18C_OPC.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F18C_OPC
        '
        Me.Button_MANUAL_CPN_F18C_OPC.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F18C_OPC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F18C_OPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F18C_OPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F18C_OPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F18C_OPC.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F18C_OPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F18C_OPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F18C_OPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F18C_OPC.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F18C_OPC.Name = "Button_MANUAL_CPN_F18C_OPC"
        Me.Button_MANUAL_CPN_F18C_OPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F18C_OPC.TabIndex = 1482
        Me.Button_MANUAL_CPN_F18C_OPC.TabStop = False
        Me.Button_MANUAL_CPN_F18C_OPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F18C_OPC, "Module Manuals")
        Me.Button_MANUAL_CPN_F18C_OPC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F18C_OPC
        '
        Me.Button_SHOP_CPN_F18C_OPC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F18C_OPC.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F18C_OPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F18C_OPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F18C_OPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F18C_OPC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F18C_OPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F18C_OPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F18C_OPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F18C_OPC.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F18C_OPC.Name = "Button_SHOP_CPN_F18C_OPC"
        Me.Button_SHOP_CPN_F18C_OPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F18C_OPC.TabIndex = 1483
        Me.Button_SHOP_CPN_F18C_OPC.TabStop = False
        Me.Button_SHOP_CPN_F18C_OPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F18C_OPC, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F18C_OPC.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F18C_OPC
        '
        Me.MetroSetCheckBox_CPN_F18C_OPC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F18C_OPC.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F18C_OPC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_OPC.Checked = False
        Me.MetroSetCheckBox_CPN_F18C_OPC.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_OPC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F18C_OPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F18C_OPC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_OPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F18C_OPC.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F18C_OPC.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F18C_OPC.Name = "MetroSetCheckBox_CPN_F18C_OPC"
        Me.MetroSetCheckBox_CPN_F18C_OPC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F18C_OPC.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F18C_OPC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F18C_OPC.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F18C_OPC.TabIndex = 1479
        Me.MetroSetCheckBox_CPN_F18C_OPC.TabStop = False
        Me.MetroSetCheckBox_CPN_F18C_OPC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F18C_OPC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F18C_OPC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_FA18_OPON
        '
        Me.Button_STEAM_FA18_OPON.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_FA18_OPON.BackgroundImage = CType(resources.GetObject("Button_STEAM_FA18_OPON.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_FA18_OPON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_FA18_OPON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_FA18_OPON.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FA18_OPON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_FA18_OPON.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FA18_OPON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_FA18_OPON.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_FA18_OPON.Name = "Button_STEAM_FA18_OPON"
        Me.Button_STEAM_FA18_OPON.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_FA18_OPON.TabIndex = 1643
        Me.Button_STEAM_FA18_OPON.TabStop = False
        Me.Button_STEAM_FA18_OPON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FA18_OPON, "Module Steam Shop Page")
        Me.Button_STEAM_FA18_OPON.UseVisualStyleBackColor = False
        '
        'Button_CPN_F18C_OPC
        '
        Me.Button_CPN_F18C_OPC.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F18C_OPC.BackgroundImage = My.Resources.Resources.MODULE_CPN_F18C_OPC
        Me.Button_CPN_F18C_OPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F18C_OPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F18C_OPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F18C_OPC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F18C_OPC.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F18C_OPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F18C_OPC.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F18C_OPC.Name = "Button_CPN_F18C_OPC"
        Me.Button_CPN_F18C_OPC.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F18C_OPC.TabIndex = 1734
        Me.Button_CPN_F18C_OPC.TabStop = False
        Me.Button_CPN_F18C_OPC.Tag = "MODULE"
        Me.Button_CPN_F18C_OPC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F18C_OPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F18C_OPC, "DCS: Operation Pontus (F/A-18C) Campaign")
        Me.Button_CPN_F18C_OPC.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F5E_BSR
        '
        Me.Panel_CPN_F5E_BSR.Controls.Add(Me.Button_INSTALL_CPN_F5E_BSR)
        Me.Panel_CPN_F5E_BSR.Controls.Add(Me.Button_UNINSTALL_CPN_F5E_BSR)
        Me.Panel_CPN_F5E_BSR.Controls.Add(Me.Button_MANUAL_CPN_F5E_BSR)
        Me.Panel_CPN_F5E_BSR.Controls.Add(Me.Button_SHOP_CPN_F5E_BSR)
        Me.Panel_CPN_F5E_BSR.Controls.Add(Me.MetroSetCheckBox_CPN_F5E_BSR)
        Me.Panel_CPN_F5E_BSR.Controls.Add(Me.Button_STEAM_F5E_BSR)
        Me.Panel_CPN_F5E_BSR.Controls.Add(Me.Button_CPN_F5E_BSR)
        Me.Panel_CPN_F5E_BSR.Location = New System.Drawing.Point(807, 1755)
        Me.Panel_CPN_F5E_BSR.Name = "Panel_CPN_F5E_BSR"
        Me.Panel_CPN_F5E_BSR.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F5E_BSR.TabIndex = 1771
        Me.Panel_CPN_F5E_BSR.Tag = "DCS, F5E, CAUCASUS, Sorelro, PostWar"
        '
        'Button_INSTALL_CPN_F5E_BSR
        '
        Me.Button_INSTALL_CPN_F5E_BSR.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F5E_BSR.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F5E_BSR.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F5E_BSR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F5E_BSR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F5E_BSR.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F5E_BSR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F5E_BSR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F5E_BSR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F5E_BSR.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F5E_BSR.Name = "Button_INSTALL_CPN_F5E_BSR"
        Me.Button_INSTALL_CPN_F5E_BSR.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F5E_BSR.TabIndex = 1486
        Me.Button_INSTALL_CPN_F5E_BSR.TabStop = False
        Me.Button_INSTALL_CPN_F5E_BSR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F5E_BSR, "Install Module")
        Me.Button_INSTALL_CPN_F5E_BSR.UseVisualStyleBackColor = False
    End Sub

End Class
