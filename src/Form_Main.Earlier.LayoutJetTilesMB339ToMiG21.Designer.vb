Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTA BENE: Il codice che segue è richiesto da Progettazione Windows Form
    'Può essere modificato usando Progettazione Windows Form.  
    'Non modificarlo nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Button_UNINSTALL_MB339APAN.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_MB339APAN.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_MB339APAN.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_MB339APAN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_MB339APAN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_MB339APAN.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_MB339APAN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_MB339APAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_MB339APAN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_MB339APAN.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_MB339APAN.Name = "Button_UNINSTALL_MB339APAN"
        Me.Button_UNINSTALL_MB339APAN.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_MB339APAN.TabIndex = 1381
        Me.Button_UNINSTALL_MB339APAN.TabStop = False
        Me.Button_UNINSTALL_MB339APAN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_MB339APAN, "Uninstall Module")
        Me.Button_UNINSTALL_MB339APAN.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_MB339APAN
        '
        Me.Button_MANUAL_MB339APAN.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_MB339APAN.BackgroundImage = CType(resources.GetObject("Button_MANUAL_MB339APAN.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_MB339APAN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_MB339APAN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_MB339APAN.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_MB339APAN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_MB339APAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_MB339APAN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_MB339APAN.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_MB339APAN.Name = "Button_MANUAL_MB339APAN"
        Me.Button_MANUAL_MB339APAN.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_MB339APAN.TabIndex = 1382
        Me.Button_MANUAL_MB339APAN.TabStop = False
        Me.Button_MANUAL_MB339APAN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_MB339APAN, "Module Manuals")
        Me.Button_MANUAL_MB339APAN.UseVisualStyleBackColor = False
        '
        'Button_SHOP_MB339APAN
        '
        Me.Button_SHOP_MB339APAN.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_MB339APAN.BackgroundImage = CType(resources.GetObject("Button_SHOP_MB339APAN.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_MB339APAN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_MB339APAN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_MB339APAN.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_MB339APAN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_MB339APAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_MB339APAN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_MB339APAN.Location = New System.Drawing.Point(100, 266)
        Me.Button_SHOP_MB339APAN.Name = "Button_SHOP_MB339APAN"
        Me.Button_SHOP_MB339APAN.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_MB339APAN.TabIndex = 1383
        Me.Button_SHOP_MB339APAN.TabStop = False
        Me.Button_SHOP_MB339APAN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_MB339APAN, "Module ED E-Shop Page")
        Me.Button_SHOP_MB339APAN.UseVisualStyleBackColor = False
        '
        'Button_STEAM_MB339
        '
        Me.Button_STEAM_MB339.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MB339.BackgroundImage = CType(resources.GetObject("Button_STEAM_MB339.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MB339.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_MB339.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MB339.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MB339.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MB339.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MB339.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MB339.Location = New System.Drawing.Point(123, 266)
        Me.Button_STEAM_MB339.Name = "Button_STEAM_MB339"
        Me.Button_STEAM_MB339.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MB339.TabIndex = 1406
        Me.Button_STEAM_MB339.TabStop = False
        Me.Button_STEAM_MB339.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MB339, "Module Steam Shop Page")
        Me.Button_STEAM_MB339.UseVisualStyleBackColor = False
        '
        'Button_MB339APAN
        '
        Me.Button_MB339APAN.BackColor = System.Drawing.SystemColors.Control
        Me.Button_MB339APAN.BackgroundImage = My.Resources.Resources.MODULE_MB339A_DCS
        Me.Button_MB339APAN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MB339APAN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MB339APAN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MB339APAN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MB339APAN.ForeColor = System.Drawing.Color.Black
        Me.Button_MB339APAN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MB339APAN.Location = New System.Drawing.Point(4, 4)
        Me.Button_MB339APAN.Name = "Button_MB339APAN"
        Me.Button_MB339APAN.Size = New System.Drawing.Size(190, 282)
        Me.Button_MB339APAN.TabIndex = 1518
        Me.Button_MB339APAN.TabStop = False
        Me.Button_MB339APAN.Tag = "MODULE"
        Me.Button_MB339APAN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_MB339APAN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MB339APAN, "DCS: MB-339A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: MB-339PAN")
        Me.Button_MB339APAN.UseVisualStyleBackColor = False
        '
        'Panel_MF1
        '
        Me.Panel_MF1.Controls.Add(Me.MetroSetCheckBox_MF1)
        Me.Panel_MF1.Controls.Add(Me.Button_INSTALL_MF1)
        Me.Panel_MF1.Controls.Add(Me.Button_UNINSTALL_MF1)
        Me.Panel_MF1.Controls.Add(Me.Button_MANUAL_MF1)
        Me.Panel_MF1.Controls.Add(Me.Button_SHOP_MF1)
        Me.Panel_MF1.Controls.Add(Me.Button_STEAM_MIRAGEF1)
        Me.Panel_MF1.Controls.Add(Me.Button_MIRAGEF1)
        Me.Panel_MF1.Location = New System.Drawing.Point(1008, 587)
        Me.Panel_MF1.Name = "Panel_MF1"
        Me.Panel_MF1.Size = New System.Drawing.Size(195, 286)
        Me.Panel_MF1.TabIndex = 1538
        Me.Panel_MF1.Tag = "DCS, Aerges, Fighter, PostWar"
        '
        'MetroSetCheckBox_MF1
        '
        Me.MetroSetCheckBox_MF1.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_MF1.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_MF1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_MF1.Checked = False
        Me.MetroSetCheckBox_MF1.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_MF1.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_MF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_MF1.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_MF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_MF1.IsDerivedStyle = True
        Me.MetroSetCheckBox_MF1.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_MF1.Name = "MetroSetCheckBox_MF1"
        Me.MetroSetCheckBox_MF1.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_MF1.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_MF1.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_MF1.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_MF1.TabIndex = 1309
        Me.MetroSetCheckBox_MF1.TabStop = False
        Me.MetroSetCheckBox_MF1.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_MF1.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_MF1, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_MF1
        '
        Me.Button_INSTALL_MF1.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_MF1.BackgroundImage = CType(resources.GetObject("Button_INSTALL_MF1.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_MF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_MF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_MF1.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_MF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_MF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_MF1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_MF1.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_MF1.Name = "Button_INSTALL_MF1"
        Me.Button_INSTALL_MF1.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_MF1.TabIndex = 1324
        Me.Button_INSTALL_MF1.TabStop = False
        Me.Button_INSTALL_MF1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_MF1, "Install Module")
        Me.Button_INSTALL_MF1.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_MF1
        '
        Me.Button_UNINSTALL_MF1.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_MF1.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_MF1.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_MF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_MF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_MF1.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_MF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_MF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_MF1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_MF1.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_MF1.Name = "Button_UNINSTALL_MF1"
        Me.Button_UNINSTALL_MF1.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_MF1.TabIndex = 1325
        Me.Button_UNINSTALL_MF1.TabStop = False
        Me.Button_UNINSTALL_MF1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_MF1, "Uninstall Module")
        Me.Button_UNINSTALL_MF1.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_MF1
        '
        Me.Button_MANUAL_MF1.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_MF1.BackgroundImage = CType(resources.GetObject("Button_MANUAL_MF1.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_MF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_MF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_MF1.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_MF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_MF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_MF1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_MF1.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_MF1.Name = "Button_MANUAL_MF1"
        Me.Button_MANUAL_MF1.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_MF1.TabIndex = 1326
        Me.Button_MANUAL_MF1.TabStop = False
        Me.Button_MANUAL_MF1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_MF1, "Module Manuals")
        Me.Button_MANUAL_MF1.UseVisualStyleBackColor = False
        '
        'Button_SHOP_MF1
        '
        Me.Button_SHOP_MF1.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_MF1.BackgroundImage = CType(resources.GetObject("Button_SHOP_MF1.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_MF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_MF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_MF1.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_MF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_MF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_MF1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_MF1.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_MF1.Name = "Button_SHOP_MF1"
        Me.Button_SHOP_MF1.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_MF1.TabIndex = 1327
        Me.Button_SHOP_MF1.TabStop = False
        Me.Button_SHOP_MF1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_MF1, "Module ED E-Shop Page")
        Me.Button_SHOP_MF1.UseVisualStyleBackColor = False
        '
        'Button_STEAM_MIRAGEF1
        '
        Me.Button_STEAM_MIRAGEF1.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MIRAGEF1.BackgroundImage = CType(resources.GetObject("Button_STEAM_MIRAGEF1.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MIRAGEF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_MIRAGEF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MIRAGEF1.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MIRAGEF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MIRAGEF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MIRAGEF1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MIRAGEF1.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_MIRAGEF1.Name = "Button_STEAM_MIRAGEF1"
        Me.Button_STEAM_MIRAGEF1.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MIRAGEF1.TabIndex = 1407
        Me.Button_STEAM_MIRAGEF1.TabStop = False
        Me.Button_STEAM_MIRAGEF1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MIRAGEF1, "Module Steam Shop Page")
        Me.Button_STEAM_MIRAGEF1.UseVisualStyleBackColor = False
        '
        'Button_MIRAGEF1
        '
        Me.Button_MIRAGEF1.BackColor = System.Drawing.SystemColors.Control
        Me.Button_MIRAGEF1.BackgroundImage = My.Resources.Resources.MODULE_MF1
        Me.Button_MIRAGEF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MIRAGEF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MIRAGEF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MIRAGEF1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MIRAGEF1.ForeColor = System.Drawing.Color.Black
        Me.Button_MIRAGEF1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MIRAGEF1.Location = New System.Drawing.Point(4, 4)
        Me.Button_MIRAGEF1.Name = "Button_MIRAGEF1"
        Me.Button_MIRAGEF1.Size = New System.Drawing.Size(190, 282)
        Me.Button_MIRAGEF1.TabIndex = 1519
        Me.Button_MIRAGEF1.TabStop = False
        Me.Button_MIRAGEF1.Tag = "MODULE"
        Me.Button_MIRAGEF1.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_MIRAGEF1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MIRAGEF1, "DCS: Mirage F1.CE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: Mirage F1.EE")
        Me.Button_MIRAGEF1.UseVisualStyleBackColor = False
        '
        'Panel_M2K
        '
        Me.Panel_M2K.Controls.Add(Me.MetroSetCheckBox_M2KC)
        Me.Panel_M2K.Controls.Add(Me.Button_INSTALL_M2KC)
        Me.Panel_M2K.Controls.Add(Me.Button_UNINSTALL_M2KC)
        Me.Panel_M2K.Controls.Add(Me.Button_MANUAL_M2KC)
        Me.Panel_M2K.Controls.Add(Me.Button_SHOP_M2KC)
        Me.Panel_M2K.Controls.Add(Me.Button_STEAM_M2000C)
        Me.Panel_M2K.Controls.Add(Me.Button_MIRAGE2000)
        Me.Panel_M2K.Location = New System.Drawing.Point(3, 879)
        Me.Panel_M2K.Name = "Panel_M2K"
        Me.Panel_M2K.Size = New System.Drawing.Size(195, 286)
        Me.Panel_M2K.TabIndex = 1537
        Me.Panel_M2K.Tag = "DCS, RazBAM, Multi, Digital"
        '
        'MetroSetCheckBox_M2KC
        '
        Me.MetroSetCheckBox_M2KC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_M2KC.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_M2KC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_M2KC.Checked = False
        Me.MetroSetCheckBox_M2KC.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_M2KC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_M2KC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_M2KC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_M2KC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_M2KC.IsDerivedStyle = True
        Me.MetroSetCheckBox_M2KC.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_M2KC.Name = "MetroSetCheckBox_M2KC"
        Me.MetroSetCheckBox_M2KC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_M2KC.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_M2KC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_M2KC.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_M2KC.TabIndex = 1310
        Me.MetroSetCheckBox_M2KC.TabStop = False
        Me.MetroSetCheckBox_M2KC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_M2KC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_M2KC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_M2KC
        '
        Me.Button_INSTALL_M2KC.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_M2KC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_M2KC.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_M2KC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_M2KC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_M2KC.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_M2KC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_M2KC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_M2KC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_M2KC.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_M2KC.Name = "Button_INSTALL_M2KC"
        Me.Button_INSTALL_M2KC.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_M2KC.TabIndex = 1328
        Me.Button_INSTALL_M2KC.TabStop = False
        Me.Button_INSTALL_M2KC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_M2KC, "Install Module")
        Me.Button_INSTALL_M2KC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_M2KC
        '
        Me.Button_UNINSTALL_M2KC.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_M2KC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_M2KC.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_M2KC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_M2KC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_M2KC.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_M2KC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_M2KC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_M2KC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_M2KC.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_M2KC.Name = "Button_UNINSTALL_M2KC"
        Me.Button_UNINSTALL_M2KC.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_M2KC.TabIndex = 1329
        Me.Button_UNINSTALL_M2KC.TabStop = False
        Me.Button_UNINSTALL_M2KC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_M2KC, "Uninstall Module")
        Me.Button_UNINSTALL_M2KC.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_M2KC
        '
        Me.Button_MANUAL_M2KC.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_M2KC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_M2KC.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_M2KC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_M2KC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_M2KC.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_M2KC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_M2KC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_M2KC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_M2KC.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_M2KC.Name = "Button_MANUAL_M2KC"
        Me.Button_MANUAL_M2KC.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_M2KC.TabIndex = 1330
        Me.Button_MANUAL_M2KC.TabStop = False
        Me.Button_MANUAL_M2KC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_M2KC, "Module Manuals")
        Me.Button_MANUAL_M2KC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_M2KC
        '
        Me.Button_SHOP_M2KC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_M2KC.BackgroundImage = CType(resources.GetObject("Button_SHOP_M2KC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_M2KC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_M2KC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_M2KC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_M2KC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_M2KC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_M2KC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_M2KC.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_M2KC.Name = "Button_SHOP_M2KC"
        Me.Button_SHOP_M2KC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_M2KC.TabIndex = 1331
        Me.Button_SHOP_M2KC.TabStop = False
        Me.Button_SHOP_M2KC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_M2KC, "Module ED E-Shop Page")
        Me.Button_SHOP_M2KC.UseVisualStyleBackColor = False
        '
        'Button_STEAM_M2000C
        '
        Me.Button_STEAM_M2000C.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_M2000C.BackgroundImage = CType(resources.GetObject("Button_STEAM_M2000C.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_M2000C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_M2000C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_M2000C.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_M2000C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_M2000C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_M2000C.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_M2000C.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_M2000C.Name = "Button_STEAM_M2000C"
        Me.Button_STEAM_M2000C.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_M2000C.TabIndex = 1408
        Me.Button_STEAM_M2000C.TabStop = False
        Me.Button_STEAM_M2000C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_M2000C, "Module Steam Shop Page")
        Me.Button_STEAM_M2000C.UseVisualStyleBackColor = False
        '
        'Button_MIRAGE2000
        '
        Me.Button_MIRAGE2000.BackColor = System.Drawing.SystemColors.Control
        Me.Button_MIRAGE2000.BackgroundImage = My.Resources.Resources.MODULE_M2KC
        Me.Button_MIRAGE2000.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MIRAGE2000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MIRAGE2000.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MIRAGE2000.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MIRAGE2000.ForeColor = System.Drawing.Color.Black
        Me.Button_MIRAGE2000.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MIRAGE2000.Location = New System.Drawing.Point(4, 4)
        Me.Button_MIRAGE2000.Name = "Button_MIRAGE2000"
        Me.Button_MIRAGE2000.Size = New System.Drawing.Size(190, 282)
        Me.Button_MIRAGE2000.TabIndex = 1520
        Me.Button_MIRAGE2000.TabStop = False
        Me.Button_MIRAGE2000.Tag = "MODULE"
        Me.Button_MIRAGE2000.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_MIRAGE2000.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MIRAGE2000, "DCS: Mirage 2000C")
        Me.Button_MIRAGE2000.UseVisualStyleBackColor = False
        '
        'Panel_MIG15
        '
        Me.Panel_MIG15.Controls.Add(Me.MetroSetCheckBox_MIG15)
        Me.Panel_MIG15.Controls.Add(Me.Button_INSTALL_MIG15)
        Me.Panel_MIG15.Controls.Add(Me.Button_UNINSTALL_MIG15)
        Me.Panel_MIG15.Controls.Add(Me.Button_MANUAL_MIG15)
        Me.Panel_MIG15.Controls.Add(Me.Button_SHOP_MIG15)
        Me.Panel_MIG15.Controls.Add(Me.Button_STEAM_MIG15)
        Me.Panel_MIG15.Controls.Add(Me.Button_MIG15)
        Me.Panel_MIG15.Location = New System.Drawing.Point(204, 879)
        Me.Panel_MIG15.Name = "Panel_MIG15"
        Me.Panel_MIG15.Size = New System.Drawing.Size(195, 286)
        Me.Panel_MIG15.TabIndex = 1536
        Me.Panel_MIG15.Tag = "DCS, Belsimtek, Fighter, PostWar, MAC"
        '
        'MetroSetCheckBox_MIG15
        '
        Me.MetroSetCheckBox_MIG15.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_MIG15.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_MIG15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_MIG15.Checked = False
        Me.MetroSetCheckBox_MIG15.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_MIG15.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_MIG15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_MIG15.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_MIG15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_MIG15.IsDerivedStyle = True
        Me.MetroSetCheckBox_MIG15.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_MIG15.Name = "MetroSetCheckBox_MIG15"
        Me.MetroSetCheckBox_MIG15.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_MIG15.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_MIG15.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_MIG15.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_MIG15.TabIndex = 1311
        Me.MetroSetCheckBox_MIG15.TabStop = False
        Me.MetroSetCheckBox_MIG15.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_MIG15.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_MIG15, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_MIG15
        '
        Me.Button_INSTALL_MIG15.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_MIG15.BackgroundImage = CType(resources.GetObject("Button_INSTALL_MIG15.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_MIG15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_MIG15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_MIG15.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_MIG15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_MIG15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_MIG15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_MIG15.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_MIG15.Name = "Button_INSTALL_MIG15"
        Me.Button_INSTALL_MIG15.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_MIG15.TabIndex = 1332
        Me.Button_INSTALL_MIG15.TabStop = False
        Me.Button_INSTALL_MIG15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_MIG15, "Install Module")
        Me.Button_INSTALL_MIG15.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_MIG15
        '
        Me.Button_UNINSTALL_MIG15.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_MIG15.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_MIG15.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_MIG15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_MIG15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_MIG15.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_MIG15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_MIG15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_MIG15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_MIG15.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_MIG15.Name = "Button_UNINSTALL_MIG15"
        Me.Button_UNINSTALL_MIG15.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_MIG15.TabIndex = 1333
        Me.Button_UNINSTALL_MIG15.TabStop = False
        Me.Button_UNINSTALL_MIG15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_MIG15, "Uninstall Module")
        Me.Button_UNINSTALL_MIG15.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_MIG15
        '
        Me.Button_MANUAL_MIG15.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_MIG15.BackgroundImage = CType(resources.GetObject("Button_MANUAL_MIG15.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_MIG15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_MIG15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_MIG15.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_MIG15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_MIG15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_MIG15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_MIG15.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_MIG15.Name = "Button_MANUAL_MIG15"
        Me.Button_MANUAL_MIG15.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_MIG15.TabIndex = 1334
        Me.Button_MANUAL_MIG15.TabStop = False
        Me.Button_MANUAL_MIG15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_MIG15, "Module Manuals")
        Me.Button_MANUAL_MIG15.UseVisualStyleBackColor = False
        '
        'Button_SHOP_MIG15
        '
        Me.Button_SHOP_MIG15.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_MIG15.BackgroundImage = CType(resources.GetObject("Button_SHOP_MIG15.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_MIG15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_MIG15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_MIG15.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_MIG15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_MIG15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_MIG15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_MIG15.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_MIG15.Name = "Button_SHOP_MIG15"
        Me.Button_SHOP_MIG15.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_MIG15.TabIndex = 1335
        Me.Button_SHOP_MIG15.TabStop = False
        Me.Button_SHOP_MIG15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_MIG15, "Module ED E-Shop Page")
        Me.Button_SHOP_MIG15.UseVisualStyleBackColor = False
        '
        'Button_STEAM_MIG15
        '
        Me.Button_STEAM_MIG15.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MIG15.BackgroundImage = CType(resources.GetObject("Button_STEAM_MIG15.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MIG15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_MIG15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MIG15.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MIG15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MIG15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MIG15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MIG15.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_MIG15.Name = "Button_STEAM_MIG15"
        Me.Button_STEAM_MIG15.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MIG15.TabIndex = 1409
        Me.Button_STEAM_MIG15.TabStop = False
        Me.Button_STEAM_MIG15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MIG15, "Module Steam Shop Page")
        Me.Button_STEAM_MIG15.UseVisualStyleBackColor = False
        '
        'Button_MIG15
        '
        Me.Button_MIG15.BackColor = System.Drawing.SystemColors.Control
        Me.Button_MIG15.BackgroundImage = My.Resources.Resources.MODULE_MIG15_DCS
        Me.Button_MIG15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MIG15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MIG15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MIG15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MIG15.ForeColor = System.Drawing.Color.Black
        Me.Button_MIG15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MIG15.Location = New System.Drawing.Point(4, 4)
        Me.Button_MIG15.Name = "Button_MIG15"
        Me.Button_MIG15.Size = New System.Drawing.Size(190, 282)
        Me.Button_MIG15.TabIndex = 1521
        Me.Button_MIG15.TabStop = False
        Me.Button_MIG15.Tag = "MODULE"
        Me.Button_MIG15.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_MIG15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MIG15, "DCS: MiG-15Bis Fagot")
        Me.Button_MIG15.UseVisualStyleBackColor = False
        '
        'Panel_MIG19
        '
        Me.Panel_MIG19.Controls.Add(Me.Button_INSTALL_MIG19P)
        Me.Panel_MIG19.Controls.Add(Me.Button_UNINSTALL_MIG19P)
        Me.Panel_MIG19.Controls.Add(Me.Button_MANUAL_MIG19P)
        Me.Panel_MIG19.Controls.Add(Me.Button_SHOP_MIG19P)
        Me.Panel_MIG19.Controls.Add(Me.MetroSetCheckBox_MIG19P)
        Me.Panel_MIG19.Controls.Add(Me.Button_STEAM_MIG19)
        Me.Panel_MIG19.Controls.Add(Me.Button_MIG19)
        Me.Panel_MIG19.Location = New System.Drawing.Point(405, 879)
        Me.Panel_MIG19.Name = "Panel_MIG19"
        Me.Panel_MIG19.Size = New System.Drawing.Size(195, 286)
        Me.Panel_MIG19.TabIndex = 1535
        Me.Panel_MIG19.Tag = "DCS, RazBAM, Fighter, PostWar"
        '
        'Button_INSTALL_MIG19P
        '
        Me.Button_INSTALL_MIG19P.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_MIG19P.BackgroundImage = CType(resources.GetObject("Button_INSTALL_MIG19P.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_MIG19P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_MIG19P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_MIG19P.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_MIG19P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_MIG19P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_MIG19P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_MIG19P.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_MIG19P.Name = "Button_INSTALL_MIG19P"
        Me.Button_INSTALL_MIG19P.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_MIG19P.TabIndex = 1348
        Me.Button_INSTALL_MIG19P.TabStop = False
        Me.Button_INSTALL_MIG19P.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_MIG19P, "Install Module")
        Me.Button_INSTALL_MIG19P.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_MIG19P
        '
        Me.Button_UNINSTALL_MIG19P.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_MIG19P.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_MIG19P.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_MIG19P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_MIG19P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_MIG19P.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_MIG19P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_MIG19P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_MIG19P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_MIG19P.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_MIG19P.Name = "Button_UNINSTALL_MIG19P"
        Me.Button_UNINSTALL_MIG19P.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_MIG19P.TabIndex = 1349
        Me.Button_UNINSTALL_MIG19P.TabStop = False
        Me.Button_UNINSTALL_MIG19P.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_MIG19P, "Uninstall Module")
        Me.Button_UNINSTALL_MIG19P.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_MIG19P
        '
        Me.Button_MANUAL_MIG19P.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_MIG19P.BackgroundImage = CType(resources.GetObject("Button_MANUAL_MIG19P.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_MIG19P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_MIG19P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_MIG19P.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_MIG19P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_MIG19P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_MIG19P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_MIG19P.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_MIG19P.Name = "Button_MANUAL_MIG19P"
        Me.Button_MANUAL_MIG19P.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_MIG19P.TabIndex = 1350
        Me.Button_MANUAL_MIG19P.TabStop = False
        Me.Button_MANUAL_MIG19P.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_MIG19P, "Module Manuals")
        Me.Button_MANUAL_MIG19P.UseVisualStyleBackColor = False
        '
        'Button_SHOP_MIG19P
        '
        Me.Button_SHOP_MIG19P.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_MIG19P.BackgroundImage = CType(resources.GetObject("Button_SHOP_MIG19P.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_MIG19P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_MIG19P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_MIG19P.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_MIG19P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_MIG19P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_MIG19P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_MIG19P.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_MIG19P.Name = "Button_SHOP_MIG19P"
        Me.Button_SHOP_MIG19P.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_MIG19P.TabIndex = 1351
        Me.Button_SHOP_MIG19P.TabStop = False
        Me.Button_SHOP_MIG19P.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_MIG19P, "Module ED E-Shop Page")
        Me.Button_SHOP_MIG19P.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_MIG19P
        '
        Me.MetroSetCheckBox_MIG19P.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_MIG19P.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_MIG19P.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_MIG19P.Checked = False
        Me.MetroSetCheckBox_MIG19P.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_MIG19P.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_MIG19P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_MIG19P.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_MIG19P.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_MIG19P.IsDerivedStyle = True
        Me.MetroSetCheckBox_MIG19P.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_MIG19P.Name = "MetroSetCheckBox_MIG19P"
        Me.MetroSetCheckBox_MIG19P.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_MIG19P.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_MIG19P.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_MIG19P.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_MIG19P.TabIndex = 1337
        Me.MetroSetCheckBox_MIG19P.TabStop = False
        Me.MetroSetCheckBox_MIG19P.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_MIG19P.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_MIG19P, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_MIG19
        '
        Me.Button_STEAM_MIG19.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MIG19.BackgroundImage = CType(resources.GetObject("Button_STEAM_MIG19.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MIG19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_MIG19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MIG19.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MIG19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MIG19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MIG19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MIG19.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_MIG19.Name = "Button_STEAM_MIG19"
        Me.Button_STEAM_MIG19.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MIG19.TabIndex = 1410
        Me.Button_STEAM_MIG19.TabStop = False
        Me.Button_STEAM_MIG19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MIG19, "Module Steam Shop Page")
        Me.Button_STEAM_MIG19.UseVisualStyleBackColor = False
        '
        'Button_MIG19
        '
        Me.Button_MIG19.BackColor = System.Drawing.SystemColors.Control
        Me.Button_MIG19.BackgroundImage = My.Resources.Resources.MODULE_MIG19P
        Me.Button_MIG19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MIG19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MIG19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MIG19.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MIG19.ForeColor = System.Drawing.Color.Black
        Me.Button_MIG19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MIG19.Location = New System.Drawing.Point(4, 4)
        Me.Button_MIG19.Name = "Button_MIG19"
        Me.Button_MIG19.Size = New System.Drawing.Size(190, 282)
        Me.Button_MIG19.TabIndex = 1522
        Me.Button_MIG19.TabStop = False
        Me.Button_MIG19.Tag = "MODULE"
        Me.Button_MIG19.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_MIG19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MIG19, "DCS: MiG-19P Farmer")
        Me.Button_MIG19.UseVisualStyleBackColor = False
        '
        'Panel_MIG21
        '
        Me.Panel_MIG21.Controls.Add(Me.MetroSetCheckBox_MIG21)
        Me.Panel_MIG21.Controls.Add(Me.Button_INSTALL_MIG21)
        Me.Panel_MIG21.Controls.Add(Me.Button_UNINSTALL_MIG21)
        Me.Panel_MIG21.Controls.Add(Me.Button_MANUAL_MIG21)
        Me.Panel_MIG21.Controls.Add(Me.Button_SHOP_MIG21)
        Me.Panel_MIG21.Controls.Add(Me.Button_STEAM_MIG21)
        Me.Panel_MIG21.Controls.Add(Me.Button_MIG21)
        Me.Panel_MIG21.Location = New System.Drawing.Point(606, 879)
        Me.Panel_MIG21.Name = "Panel_MIG21"
        Me.Panel_MIG21.Size = New System.Drawing.Size(195, 286)
        Me.Panel_MIG21.TabIndex = 1534
        Me.Panel_MIG21.Tag = "DCS, Magnitude3, Fighter, PostWar, MAC"
        '
        'MetroSetCheckBox_MIG21
        '
        Me.MetroSetCheckBox_MIG21.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_MIG21.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_MIG21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_MIG21.Checked = False
        Me.MetroSetCheckBox_MIG21.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_MIG21.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_MIG21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_MIG21.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_MIG21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_MIG21.IsDerivedStyle = True
        Me.MetroSetCheckBox_MIG21.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_MIG21.Name = "MetroSetCheckBox_MIG21"
        Me.MetroSetCheckBox_MIG21.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_MIG21.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_MIG21.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_MIG21.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_MIG21.TabIndex = 1343
        Me.MetroSetCheckBox_MIG21.TabStop = False
        Me.MetroSetCheckBox_MIG21.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_MIG21.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_MIG21, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_MIG21
        '
        Me.Button_INSTALL_MIG21.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_MIG21.BackgroundImage = CType(resources.GetObject("Button_INSTALL_MIG21.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_MIG21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_MIG21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_MIG21.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_MIG21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
