Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart32()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Button_UNINSTALL_CPN_MIG21_BOK.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_MIG21_BOK.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_MIG21_BOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_MIG21_BOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_MIG21_BOK.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_MIG21_BOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_MIG21_BOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_MIG21_BOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_MIG21_BOK.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_MIG21_BOK.Name = "Button_UNINSTALL_CPN_MIG21_BOK"
        Me.Button_UNINSTALL_CPN_MIG21_BOK.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_MIG21_BOK.TabIndex = 1541
        Me.Button_UNINSTALL_CPN_MIG21_BOK.TabStop = False
        Me.Button_UNINSTALL_CPN_MIG21_BOK.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_MIG21_BOK, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_MIG21_BOK.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_MIG21_BOK
        '
        Me.Button_MANUAL_CPN_MIG21_BOK.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_MIG21_BOK.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_MIG21_BOK.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_MIG21_BOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_MIG21_BOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_MIG21_BOK.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_MIG21_BOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_MIG21_BOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_MIG21_BOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_MIG21_BOK.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_MIG21_BOK.Name = "Button_MANUAL_CPN_MIG21_BOK"
        Me.Button_MANUAL_CPN_MIG21_BOK.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_MIG21_BOK.TabIndex = 1542
        Me.Button_MANUAL_CPN_MIG21_BOK.TabStop = False
        Me.Button_MANUAL_CPN_MIG21_BOK.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_MIG21_BOK, "Module Manuals")
        Me.Button_MANUAL_CPN_MIG21_BOK.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_MIG21_BOK
        '
        Me.Button_SHOP_CPN_MIG21_BOK.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_MIG21_BOK.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_MIG21_BOK.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_MIG21_BOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_MIG21_BOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_MIG21_BOK.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_MIG21_BOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_MIG21_BOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_MIG21_BOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_MIG21_BOK.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_MIG21_BOK.Name = "Button_SHOP_CPN_MIG21_BOK"
        Me.Button_SHOP_CPN_MIG21_BOK.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_MIG21_BOK.TabIndex = 1543
        Me.Button_SHOP_CPN_MIG21_BOK.TabStop = False
        Me.Button_SHOP_CPN_MIG21_BOK.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_MIG21_BOK, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_MIG21_BOK.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_MIG21_BOK
        '
        Me.MetroSetCheckBox_CPN_MIG21_BOK.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_MIG21_BOK.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_MIG21_BOK.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MIG21_BOK.Checked = False
        Me.MetroSetCheckBox_CPN_MIG21_BOK.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MIG21_BOK.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_MIG21_BOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_MIG21_BOK.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MIG21_BOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_MIG21_BOK.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_MIG21_BOK.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_MIG21_BOK.Name = "MetroSetCheckBox_CPN_MIG21_BOK"
        Me.MetroSetCheckBox_CPN_MIG21_BOK.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_MIG21_BOK.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_MIG21_BOK.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_MIG21_BOK.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_MIG21_BOK.TabIndex = 1539
        Me.MetroSetCheckBox_CPN_MIG21_BOK.TabStop = False
        Me.MetroSetCheckBox_CPN_MIG21_BOK.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_MIG21_BOK.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_MIG21_BOK, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_MIG21_BOK
        '
        Me.Button_STEAM_MIG21_BOK.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MIG21_BOK.BackgroundImage = CType(resources.GetObject("Button_STEAM_MIG21_BOK.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MIG21_BOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_MIG21_BOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MIG21_BOK.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MIG21_BOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MIG21_BOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MIG21_BOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MIG21_BOK.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_MIG21_BOK.Name = "Button_STEAM_MIG21_BOK"
        Me.Button_STEAM_MIG21_BOK.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MIG21_BOK.TabIndex = 1653
        Me.Button_STEAM_MIG21_BOK.TabStop = False
        Me.Button_STEAM_MIG21_BOK.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MIG21_BOK, "Module Steam Shop Page")
        Me.Button_STEAM_MIG21_BOK.UseVisualStyleBackColor = False
        '
        'Button_CPN_MIG21_BOK
        '
        Me.Button_CPN_MIG21_BOK.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_MIG21_BOK.BackgroundImage = My.Resources.Resources.MODULE_CPN_MIG21_BOK
        Me.Button_CPN_MIG21_BOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_MIG21_BOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_MIG21_BOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_MIG21_BOK.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_MIG21_BOK.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_MIG21_BOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_MIG21_BOK.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_MIG21_BOK.Name = "Button_CPN_MIG21_BOK"
        Me.Button_CPN_MIG21_BOK.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_MIG21_BOK.TabIndex = 1727
        Me.Button_CPN_MIG21_BOK.TabStop = False
        Me.Button_CPN_MIG21_BOK.Tag = "MODULE"
        Me.Button_CPN_MIG21_BOK.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_MIG21_BOK.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_MIG21_BOK, "DCS: Battle of Krasnodar (MiG-21Bis) Campaign")
        Me.Button_CPN_MIG21_BOK.UseVisualStyleBackColor = False
        '
        'Panel_CPN_A10C_IF
        '
        Me.Panel_CPN_A10C_IF.Controls.Add(Me.Button_INSTALL_CPN_A10C_IF1)
        Me.Panel_CPN_A10C_IF.Controls.Add(Me.Button_UNINSTALL_CPN_A10C_IF1)
        Me.Panel_CPN_A10C_IF.Controls.Add(Me.Button_MANUAL_CPN_A10C_IF1)
        Me.Panel_CPN_A10C_IF.Controls.Add(Me.Button_SHOP_CPN_A10C_IF1)
        Me.Panel_CPN_A10C_IF.Controls.Add(Me.MetroSetCheckBox_CPN_A10C_IF1)
        Me.Panel_CPN_A10C_IF.Controls.Add(Me.Button_STEAM_A10C_IF1)
        Me.Panel_CPN_A10C_IF.Controls.Add(Me.Button_CPN_A10C_IF1)
        Me.Panel_CPN_A10C_IF.Location = New System.Drawing.Point(405, 2339)
        Me.Panel_CPN_A10C_IF.Name = "Panel_CPN_A10C_IF"
        Me.Panel_CPN_A10C_IF.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_A10C_IF.TabIndex = 1761
        Me.Panel_CPN_A10C_IF.Tag = "DCS, A10C, NTTR, BalticDragon, Digital"
        '
        'Button_INSTALL_CPN_A10C_IF1
        '
        Me.Button_INSTALL_CPN_A10C_IF1.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_A10C_IF1.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_A10C_IF1.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_A10C_IF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_A10C_IF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_A10C_IF1.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_A10C_IF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_A10C_IF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_A10C_IF1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_A10C_IF1.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_A10C_IF1.Name = "Button_INSTALL_CPN_A10C_IF1"
        Me.Button_INSTALL_CPN_A10C_IF1.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_A10C_IF1.TabIndex = 1546
        Me.Button_INSTALL_CPN_A10C_IF1.TabStop = False
        Me.Button_INSTALL_CPN_A10C_IF1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_A10C_IF1, "Install Module")
        Me.Button_INSTALL_CPN_A10C_IF1.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_A10C_IF1
        '
        Me.Button_UNINSTALL_CPN_A10C_IF1.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_A10C_IF1.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_A10C_IF1.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_A10C_IF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_A10C_IF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_A10C_IF1.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_A10C_IF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_A10C_IF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_A10C_IF1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_A10C_IF1.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_A10C_IF1.Name = "Button_UNINSTALL_CPN_A10C_IF1"
        Me.Button_UNINSTALL_CPN_A10C_IF1.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_A10C_IF1.TabIndex = 1547
        Me.Button_UNINSTALL_CPN_A10C_IF1.TabStop = False
        Me.Button_UNINSTALL_CPN_A10C_IF1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_A10C_IF1, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_A10C_IF1.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_A10C_IF1
        '
        Me.Button_MANUAL_CPN_A10C_IF1.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_A10C_IF1.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_A10C_IF1.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_A10C_IF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_A10C_IF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_A10C_IF1.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_A10C_IF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_A10C_IF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_A10C_IF1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_A10C_IF1.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_A10C_IF1.Name = "Button_MANUAL_CPN_A10C_IF1"
        Me.Button_MANUAL_CPN_A10C_IF1.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_A10C_IF1.TabIndex = 1548
        Me.Button_MANUAL_CPN_A10C_IF1.TabStop = False
        Me.Button_MANUAL_CPN_A10C_IF1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_A10C_IF1, "Module Manuals")
        Me.Button_MANUAL_CPN_A10C_IF1.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_A10C_IF1
        '
        Me.Button_SHOP_CPN_A10C_IF1.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_A10C_IF1.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_A10C_IF1.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_A10C_IF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_A10C_IF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_A10C_IF1.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_A10C_IF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_A10C_IF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_A10C_IF1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_A10C_IF1.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_A10C_IF1.Name = "Button_SHOP_CPN_A10C_IF1"
        Me.Button_SHOP_CPN_A10C_IF1.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_A10C_IF1.TabIndex = 1549
        Me.Button_SHOP_CPN_A10C_IF1.TabStop = False
        Me.Button_SHOP_CPN_A10C_IF1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_A10C_IF1, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_A10C_IF1.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_A10C_IF1
        '
        Me.MetroSetCheckBox_CPN_A10C_IF1.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_A10C_IF1.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_A10C_IF1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_IF1.Checked = False
        Me.MetroSetCheckBox_CPN_A10C_IF1.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_IF1.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_A10C_IF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_A10C_IF1.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_IF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_A10C_IF1.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_A10C_IF1.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_A10C_IF1.Name = "MetroSetCheckBox_CPN_A10C_IF1"
        Me.MetroSetCheckBox_CPN_A10C_IF1.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_A10C_IF1.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_A10C_IF1.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_A10C_IF1.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_A10C_IF1.TabIndex = 1545
        Me.MetroSetCheckBox_CPN_A10C_IF1.TabStop = False
        Me.MetroSetCheckBox_CPN_A10C_IF1.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_A10C_IF1.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_A10C_IF1, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_A10C_IF1
        '
        Me.Button_STEAM_A10C_IF1.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_A10C_IF1.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10C_IF1.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_A10C_IF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_A10C_IF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_A10C_IF1.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_A10C_IF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_A10C_IF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_A10C_IF1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_A10C_IF1.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_A10C_IF1.Name = "Button_STEAM_A10C_IF1"
        Me.Button_STEAM_A10C_IF1.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_A10C_IF1.TabIndex = 1654
        Me.Button_STEAM_A10C_IF1.TabStop = False
        Me.Button_STEAM_A10C_IF1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_A10C_IF1, "Module Steam Shop Page")
        Me.Button_STEAM_A10C_IF1.UseVisualStyleBackColor = False
        '
        'Button_CPN_A10C_IF1
        '
        Me.Button_CPN_A10C_IF1.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_A10C_IF1.BackgroundImage = My.Resources.Resources.MODULE_CPN_A10C_IF1
        Me.Button_CPN_A10C_IF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_A10C_IF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_A10C_IF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_A10C_IF1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_A10C_IF1.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_A10C_IF1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_A10C_IF1.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_A10C_IF1.Name = "Button_CPN_A10C_IF1"
        Me.Button_CPN_A10C_IF1.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_A10C_IF1.TabIndex = 1725
        Me.Button_CPN_A10C_IF1.TabStop = False
        Me.Button_CPN_A10C_IF1.Tag = "MODULE"
        Me.Button_CPN_A10C_IF1.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_A10C_IF1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_A10C_IF1, "DCS: The Iron Flag Part I (A-10C) Campaign")
        Me.Button_CPN_A10C_IF1.UseVisualStyleBackColor = False
        '
        'Panel_CPN_UH1H_PL
        '
        Me.Panel_CPN_UH1H_PL.Controls.Add(Me.Button_INSTALL_CPN_UH1H_PLC)
        Me.Panel_CPN_UH1H_PL.Controls.Add(Me.Button_UNINSTALL_CPN_UH1H_PLC)
        Me.Panel_CPN_UH1H_PL.Controls.Add(Me.Button_MANUAL_CPN_UH1H_PLC)
        Me.Panel_CPN_UH1H_PL.Controls.Add(Me.Button_SHOP_CPN_UH1H_PLC)
        Me.Panel_CPN_UH1H_PL.Controls.Add(Me.MetroSetCheckBox_CPN_UH1H_PLC)
        Me.Panel_CPN_UH1H_PL.Controls.Add(Me.Button_STEAM_UH1H_PL)
        Me.Panel_CPN_UH1H_PL.Controls.Add(Me.Button_CPN_UH1H_PLC)
        Me.Panel_CPN_UH1H_PL.Location = New System.Drawing.Point(606, 2339)
        Me.Panel_CPN_UH1H_PL.Name = "Panel_CPN_UH1H_PL"
        Me.Panel_CPN_UH1H_PL.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_UH1H_PL.TabIndex = 1760
        Me.Panel_CPN_UH1H_PL.Tag = "DCS, UH1H, MARIANAS, Reflected, PostWar"
        '
        'Button_INSTALL_CPN_UH1H_PLC
        '
        Me.Button_INSTALL_CPN_UH1H_PLC.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_UH1H_PLC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_UH1H_PLC.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_UH1H_PLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_UH1H_PLC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_UH1H_PLC.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_UH1H_PLC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_UH1H_PLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_UH1H_PLC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_UH1H_PLC.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_UH1H_PLC.Name = "Button_INSTALL_CPN_UH1H_PLC"
        Me.Button_INSTALL_CPN_UH1H_PLC.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_UH1H_PLC.TabIndex = 1552
        Me.Button_INSTALL_CPN_UH1H_PLC.TabStop = False
        Me.Button_INSTALL_CPN_UH1H_PLC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_UH1H_PLC, "Install Module")
        Me.Button_INSTALL_CPN_UH1H_PLC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_UH1H_PLC
        '
        Me.Button_UNINSTALL_CPN_UH1H_PLC.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_UH1H_PLC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_UH1H_PLC.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_UH1H_PLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_UH1H_PLC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_UH1H_PLC.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_UH1H_PLC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_UH1H_PLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_UH1H_PLC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_UH1H_PLC.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_UH1H_PLC.Name = "Button_UNINSTALL_CPN_UH1H_PLC"
        Me.Button_UNINSTALL_CPN_UH1H_PLC.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_UH1H_PLC.TabIndex = 1553
        Me.Button_UNINSTALL_CPN_UH1H_PLC.TabStop = False
        Me.Button_UNINSTALL_CPN_UH1H_PLC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_UH1H_PLC, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_UH1H_PLC.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_UH1H_PLC
        '
        Me.Button_MANUAL_CPN_UH1H_PLC.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_UH1H_PLC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_UH1H_PLC.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_UH1H_PLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_UH1H_PLC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_UH1H_PLC.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_UH1H_PLC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_UH1H_PLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_UH1H_PLC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_UH1H_PLC.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_UH1H_PLC.Name = "Button_MANUAL_CPN_UH1H_PLC"
        Me.Button_MANUAL_CPN_UH1H_PLC.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_UH1H_PLC.TabIndex = 1554
        Me.Button_MANUAL_CPN_UH1H_PLC.TabStop = False
        Me.Button_MANUAL_CPN_UH1H_PLC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_UH1H_PLC, "Module Manuals")
        Me.Button_MANUAL_CPN_UH1H_PLC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_UH1H_PLC
        '
        Me.Button_SHOP_CPN_UH1H_PLC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_UH1H_PLC.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_UH1H_PLC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_UH1H_PLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_UH1H_PLC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_UH1H_PLC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_UH1H_PLC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_UH1H_PLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_UH1H_PLC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_UH1H_PLC.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_UH1H_PLC.Name = "Button_SHOP_CPN_UH1H_PLC"
        Me.Button_SHOP_CPN_UH1H_PLC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_UH1H_PLC.TabIndex = 1555
        Me.Button_SHOP_CPN_UH1H_PLC.TabStop = False
        Me.Button_SHOP_CPN_UH1H_PLC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_UH1H_PLC, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_UH1H_PLC.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_UH1H_PLC
        '
        Me.MetroSetCheckBox_CPN_UH1H_PLC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_UH1H_PLC.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_UH1H_PLC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_UH1H_PLC.Checked = False
        Me.MetroSetCheckBox_CPN_UH1H_PLC.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_UH1H_PLC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_UH1H_PLC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_UH1H_PLC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_UH1H_PLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_UH1H_PLC.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_UH1H_PLC.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_UH1H_PLC.Name = "MetroSetCheckBox_CPN_UH1H_PLC"
        Me.MetroSetCheckBox_CPN_UH1H_PLC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_UH1H_PLC.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_UH1H_PLC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_UH1H_PLC.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_UH1H_PLC.TabIndex = 1551
        Me.MetroSetCheckBox_CPN_UH1H_PLC.TabStop = False
        Me.MetroSetCheckBox_CPN_UH1H_PLC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_UH1H_PLC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_UH1H_PLC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_UH1H_PL
        '
        Me.Button_STEAM_UH1H_PL.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_UH1H_PL.BackgroundImage = CType(resources.GetObject("Button_STEAM_UH1H_PL.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_UH1H_PL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_UH1H_PL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_UH1H_PL.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_UH1H_PL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_UH1H_PL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_UH1H_PL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_UH1H_PL.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_UH1H_PL.Name = "Button_STEAM_UH1H_PL"
        Me.Button_STEAM_UH1H_PL.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_UH1H_PL.TabIndex = 1655
        Me.Button_STEAM_UH1H_PL.TabStop = False
        Me.Button_STEAM_UH1H_PL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_UH1H_PL, "Module Steam Shop Page")
        Me.Button_STEAM_UH1H_PL.UseVisualStyleBackColor = False
        '
        'Button_CPN_UH1H_PLC
        '
        Me.Button_CPN_UH1H_PLC.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_UH1H_PLC.BackgroundImage = My.Resources.Resources.MODULE_CPN_UH1H_PLC
        Me.Button_CPN_UH1H_PLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_UH1H_PLC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_UH1H_PLC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_UH1H_PLC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_UH1H_PLC.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_UH1H_PLC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_UH1H_PLC.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_UH1H_PLC.Name = "Button_CPN_UH1H_PLC"
        Me.Button_CPN_UH1H_PLC.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_UH1H_PLC.TabIndex = 1723
        Me.Button_CPN_UH1H_PLC.TabStop = False
        Me.Button_CPN_UH1H_PLC.Tag = "MODULE"
        Me.Button_CPN_UH1H_PLC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_UH1H_PLC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_UH1H_PLC, "DCS: Paradise Lost (UH-1H) Campaign")
        Me.Button_CPN_UH1H_PLC.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F18_OCN
        '
        Me.Panel_CPN_F18_OCN.Controls.Add(Me.Button_INSTALL_CPN_F18C_OCN)
        Me.Panel_CPN_F18_OCN.Controls.Add(Me.Button_UNINSTALL_CPN_F18C_OCN)
        Me.Panel_CPN_F18_OCN.Controls.Add(Me.Button_MANUAL_CPN_F18C_OCN)
        Me.Panel_CPN_F18_OCN.Controls.Add(Me.Button_SHOP_CPN_F18C_OCN)
        Me.Panel_CPN_F18_OCN.Controls.Add(Me.MetroSetCheckBox_CPN_F18C_OCN)
        Me.Panel_CPN_F18_OCN.Controls.Add(Me.Button_STEAM_FA18_OCN)
        Me.Panel_CPN_F18_OCN.Controls.Add(Me.Button_CPN_F18C_OCN)
        Me.Panel_CPN_F18_OCN.Location = New System.Drawing.Point(807, 2339)
        Me.Panel_CPN_F18_OCN.Name = "Panel_CPN_F18_OCN"
        Me.Panel_CPN_F18_OCN.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F18_OCN.TabIndex = 1759
        Me.Panel_CPN_F18_OCN.Tag = "DCS, F18C, SYRIA, GroundPounder, Digital"
        '
        'Button_INSTALL_CPN_F18C_OCN
        '
        Me.Button_INSTALL_CPN_F18C_OCN.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F18C_OCN.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F18C_OCN.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F18C_OCN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F18C_OCN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F18C_OCN.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F18C_OCN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F18C_OCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F18C_OCN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F18C_OCN.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F18C_OCN.Name = "Button_INSTALL_CPN_F18C_OCN"
        Me.Button_INSTALL_CPN_F18C_OCN.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F18C_OCN.TabIndex = 1558
        Me.Button_INSTALL_CPN_F18C_OCN.TabStop = False
        Me.Button_INSTALL_CPN_F18C_OCN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F18C_OCN, "Install Module")
        Me.Button_INSTALL_CPN_F18C_OCN.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F18C_OCN
        '
        Me.Button_UNINSTALL_CPN_F18C_OCN.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F18C_OCN.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F18C_OCN.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F18C_OCN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F18C_OCN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F18C_OCN.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F18C_OCN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F18C_OCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F18C_OCN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F18C_OCN.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F18C_OCN.Name = "Button_UNINSTALL_CPN_F18C_OCN"
        Me.Button_UNINSTALL_CPN_F18C_OCN.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F18C_OCN.TabIndex = 1559
        Me.Button_UNINSTALL_CPN_F18C_OCN.TabStop = False
        Me.Button_UNINSTALL_CPN_F18C_OCN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F18C_OCN, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F18C_OCN.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F18C_OCN
        '
        Me.Button_MANUAL_CPN_F18C_OCN.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F18C_OCN.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F18C_OCN.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F18C_OCN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F18C_OCN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F18C_OCN.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F18C_OCN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F18C_OCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F18C_OCN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F18C_OCN.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F18C_OCN.Name = "Button_MANUAL_CPN_F18C_OCN"
        Me.Button_MANUAL_CPN_F18C_OCN.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F18C_OCN.TabIndex = 1560
        Me.Button_MANUAL_CPN_F18C_OCN.TabStop = False
        Me.Button_MANUAL_CPN_F18C_OCN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F18C_OCN, "Module Manuals")
        Me.Button_MANUAL_CPN_F18C_OCN.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F18C_OCN
        '
        Me.Button_SHOP_CPN_F18C_OCN.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F18C_OCN.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F18C_OCN.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F18C_OCN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F18C_OCN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F18C_OCN.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F18C_OCN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F18C_OCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F18C_OCN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F18C_OCN.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F18C_OCN.Name = "Button_SHOP_CPN_F18C_OCN"
        Me.Button_SHOP_CPN_F18C_OCN.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F18C_OCN.TabIndex = 1561
        Me.Button_SHOP_CPN_F18C_OCN.TabStop = False
        Me.Button_SHOP_CPN_F18C_OCN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F18C_OCN, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F18C_OCN.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F18C_OCN
        '
        Me.MetroSetCheckBox_CPN_F18C_OCN.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F18C_OCN.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F18C_OCN.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_OCN.Checked = False
        Me.MetroSetCheckBox_CPN_F18C_OCN.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_OCN.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F18C_OCN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F18C_OCN.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_OCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F18C_OCN.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F18C_OCN.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F18C_OCN.Name = "MetroSetCheckBox_CPN_F18C_OCN"
        Me.MetroSetCheckBox_CPN_F18C_OCN.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F18C_OCN.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F18C_OCN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F18C_OCN.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F18C_OCN.TabIndex = 1557
        Me.MetroSetCheckBox_CPN_F18C_OCN.TabStop = False
        Me.MetroSetCheckBox_CPN_F18C_OCN.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F18C_OCN.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F18C_OCN, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_FA18_OCN
        '
        Me.Button_STEAM_FA18_OCN.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_FA18_OCN.BackgroundImage = CType(resources.GetObject("Button_STEAM_FA18_OCN.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_FA18_OCN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_FA18_OCN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_FA18_OCN.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FA18_OCN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_FA18_OCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FA18_OCN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_FA18_OCN.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_FA18_OCN.Name = "Button_STEAM_FA18_OCN"
        Me.Button_STEAM_FA18_OCN.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_FA18_OCN.TabIndex = 1656
        Me.Button_STEAM_FA18_OCN.TabStop = False
        Me.Button_STEAM_FA18_OCN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FA18_OCN, "Module Steam Shop Page")
        Me.Button_STEAM_FA18_OCN.UseVisualStyleBackColor = False
        '
        'Button_CPN_F18C_OCN
        '
        Me.Button_CPN_F18C_OCN.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F18C_OCN.BackgroundImage = My.Resources.Resources.MODULE_CPN_F18C_OCN
        Me.Button_CPN_F18C_OCN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F18C_OCN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F18C_OCN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F18C_OCN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F18C_OCN.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F18C_OCN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F18C_OCN.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F18C_OCN.Name = "Button_CPN_F18C_OCN"
        Me.Button_CPN_F18C_OCN.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F18C_OCN.TabIndex = 1721
        Me.Button_CPN_F18C_OCN.TabStop = False
        Me.Button_CPN_F18C_OCN.Tag = "MODULE"
        Me.Button_CPN_F18C_OCN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F18C_OCN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F18C_OCN, "DCS: Operation Cerberus North (F/A-18C) Campaign")
        Me.Button_CPN_F18C_OCN.UseVisualStyleBackColor = False
        '
        'Panel_CPN_MULTI_MAD
        '
        Me.Panel_CPN_MULTI_MAD.Controls.Add(Me.Button_INSTALL_CPN_DUAL_MAD)
        Me.Panel_CPN_MULTI_MAD.Controls.Add(Me.Button_UNINSTALL_CPN_DUAL_MAD)
        Me.Panel_CPN_MULTI_MAD.Controls.Add(Me.Button_MANUAL_CPN_DUAL_MAD)
        Me.Panel_CPN_MULTI_MAD.Controls.Add(Me.Button_SHOP_CPN_DUAL_MAD)
        Me.Panel_CPN_MULTI_MAD.Controls.Add(Me.MetroSetCheckBox_CPN_DUAL_MAD)
        Me.Panel_CPN_MULTI_MAD.Controls.Add(Me.Button_STEAM_DUAL_MAD)
        Me.Panel_CPN_MULTI_MAD.Controls.Add(Me.Button_CPN_DUAL_MAD)
        Me.Panel_CPN_MULTI_MAD.Location = New System.Drawing.Point(1008, 2339)
        Me.Panel_CPN_MULTI_MAD.Name = "Panel_CPN_MULTI_MAD"
        Me.Panel_CPN_MULTI_MAD.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_MULTI_MAD.TabIndex = 1758
        Me.Panel_CPN_MULTI_MAD.Tag = "DCS, MULTI03, GULF, StoneSky, Digital"
        '
        'Button_INSTALL_CPN_DUAL_MAD
        '
        Me.Button_INSTALL_CPN_DUAL_MAD.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_DUAL_MAD.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_DUAL_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_DUAL_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_DUAL_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_DUAL_MAD.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_DUAL_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_DUAL_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_DUAL_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_DUAL_MAD.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_DUAL_MAD.Name = "Button_INSTALL_CPN_DUAL_MAD"
        Me.Button_INSTALL_CPN_DUAL_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_DUAL_MAD.TabIndex = 1564
        Me.Button_INSTALL_CPN_DUAL_MAD.TabStop = False
        Me.Button_INSTALL_CPN_DUAL_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_DUAL_MAD, "Install Module")
        Me.Button_INSTALL_CPN_DUAL_MAD.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_DUAL_MAD
        '
        Me.Button_UNINSTALL_CPN_DUAL_MAD.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_DUAL_MAD.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_DUAL_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_DUAL_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_DUAL_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_DUAL_MAD.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_DUAL_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_DUAL_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_DUAL_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_DUAL_MAD.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_DUAL_MAD.Name = "Button_UNINSTALL_CPN_DUAL_MAD"
        Me.Button_UNINSTALL_CPN_DUAL_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_DUAL_MAD.TabIndex = 1565
        Me.Button_UNINSTALL_CPN_DUAL_MAD.TabStop = False
        Me.Button_UNINSTALL_CPN_DUAL_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_DUAL_MAD, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_DUAL_MAD.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_DUAL_MAD
        '
        Me.Button_MANUAL_CPN_DUAL_MAD.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_DUAL_MAD.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_DUAL_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_DUAL_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_DUAL_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_DUAL_MAD.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_DUAL_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_DUAL_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_DUAL_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_DUAL_MAD.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_DUAL_MAD.Name = "Button_MANUAL_CPN_DUAL_MAD"
        Me.Button_MANUAL_CPN_DUAL_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_DUAL_MAD.TabIndex = 1566
        Me.Button_MANUAL_CPN_DUAL_MAD.TabStop = False
        Me.Button_MANUAL_CPN_DUAL_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_DUAL_MAD, "Module Manuals")
        Me.Button_MANUAL_CPN_DUAL_MAD.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_DUAL_MAD
        '
        Me.Button_SHOP_CPN_DUAL_MAD.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_DUAL_MAD.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_DUAL_MAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_DUAL_MAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_DUAL_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_DUAL_MAD.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_DUAL_MAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_DUAL_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_DUAL_MAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_DUAL_MAD.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_DUAL_MAD.Name = "Button_SHOP_CPN_DUAL_MAD"
        Me.Button_SHOP_CPN_DUAL_MAD.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_DUAL_MAD.TabIndex = 1567
        Me.Button_SHOP_CPN_DUAL_MAD.TabStop = False
        Me.Button_SHOP_CPN_DUAL_MAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_DUAL_MAD, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_DUAL_MAD.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_DUAL_MAD
        '
        Me.MetroSetCheckBox_CPN_DUAL_MAD.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_DUAL_MAD.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_DUAL_MAD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_DUAL_MAD.Checked = False
        Me.MetroSetCheckBox_CPN_DUAL_MAD.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_DUAL_MAD.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_DUAL_MAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_DUAL_MAD.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_DUAL_MAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_DUAL_MAD.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_DUAL_MAD.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_DUAL_MAD.Name = "MetroSetCheckBox_CPN_DUAL_MAD"
        Me.MetroSetCheckBox_CPN_DUAL_MAD.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_DUAL_MAD.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_DUAL_MAD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_DUAL_MAD.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_DUAL_MAD.TabIndex = 1563
        Me.MetroSetCheckBox_CPN_DUAL_MAD.TabStop = False
        Me.MetroSetCheckBox_CPN_DUAL_MAD.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_DUAL_MAD.ThemeName = "MetroLight"
    End Sub

End Class
