Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        '
        'Button_UNINSTALL_A10C
        '
        Button_UNINSTALL_A10C.Name = "Button_UNINSTALL_A10C"
        Button_UNINSTALL_A10C.Size = New System.Drawing.Size(16, 16)
        Button_UNINSTALL_A10C.TabIndex = 1245
        Button_UNINSTALL_A10C.TabStop = False
        Button_UNINSTALL_A10C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_A10C, "Uninstall Module")
        Button_UNINSTALL_A10C.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_A10C
        '
        Button_MANUAL_A10C.BackColor = System.Drawing.Color.White
        Button_MANUAL_A10C.BackgroundImage = CType(resources.GetObject("Button_MANUAL_A10C.BackgroundImage"), System.Drawing.Image)
        Button_MANUAL_A10C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_MANUAL_A10C.Cursor = System.Windows.Forms.Cursors.Hand
        Button_MANUAL_A10C.FlatAppearance.BorderSize = 0
        Button_MANUAL_A10C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_MANUAL_A10C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_A10C.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_MANUAL_A10C.Location = New System.Drawing.Point(79, 266)
        Button_MANUAL_A10C.Name = "Button_MANUAL_A10C"
        Button_MANUAL_A10C.Size = New System.Drawing.Size(16, 16)
        Button_MANUAL_A10C.TabIndex = 1246
        Button_MANUAL_A10C.TabStop = False
        Button_MANUAL_A10C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_A10C, "Module Manuals")
        Button_MANUAL_A10C.UseVisualStyleBackColor = False
        '
        'Button_SHOP_A10C
        '
        Button_SHOP_A10C.BackColor = System.Drawing.Color.White
        Button_SHOP_A10C.BackgroundImage = CType(resources.GetObject("Button_SHOP_A10C.BackgroundImage"), System.Drawing.Image)
        Button_SHOP_A10C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SHOP_A10C.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SHOP_A10C.FlatAppearance.BorderSize = 0
        Button_SHOP_A10C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SHOP_A10C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_A10C.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SHOP_A10C.Location = New System.Drawing.Point(102, 266)
        Button_SHOP_A10C.Name = "Button_SHOP_A10C"
        Button_SHOP_A10C.Size = New System.Drawing.Size(16, 16)
        Button_SHOP_A10C.TabIndex = 1247
        Button_SHOP_A10C.TabStop = False
        Button_SHOP_A10C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_A10C, "Module ED E-Shop Page")
        Button_SHOP_A10C.UseVisualStyleBackColor = False
        '
        'Button_STEAM_A10C
        '
        Button_STEAM_A10C.BackColor = System.Drawing.Color.White
        Button_STEAM_A10C.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10C.BackgroundImage"), System.Drawing.Image)
        Button_STEAM_A10C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_STEAM_A10C.Cursor = System.Windows.Forms.Cursors.Hand
        Button_STEAM_A10C.FlatAppearance.BorderSize = 0
        Button_STEAM_A10C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_STEAM_A10C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_A10C.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_STEAM_A10C.Location = New System.Drawing.Point(124, 266)
        Button_STEAM_A10C.Name = "Button_STEAM_A10C"
        Button_STEAM_A10C.Size = New System.Drawing.Size(16, 16)
        Button_STEAM_A10C.TabIndex = 1391
        Button_STEAM_A10C.TabStop = False
        Button_STEAM_A10C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_A10C, "Module Steam Shop Page")
        Button_STEAM_A10C.UseVisualStyleBackColor = False
        '
        'Button_A10C
        '
        Button_A10C.BackColor = System.Drawing.SystemColors.Control
        Button_A10C.BackgroundImage = My.Resources.Resources.MODULE_A10C
        Button_A10C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Button_A10C.Cursor = System.Windows.Forms.Cursors.Hand
        Button_A10C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_A10C.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Button_A10C.ForeColor = System.Drawing.Color.Black
        Button_A10C.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_A10C.Location = New System.Drawing.Point(4, 4)
        Button_A10C.Name = "Button_A10C"
        Button_A10C.Size = New System.Drawing.Size(190, 282)
        Button_A10C.TabIndex = 1503
        Button_A10C.TabStop = False
        Button_A10C.Tag = "MODULE"
        Button_A10C.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Button_A10C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_A10C, resources.GetString("Button_A10C.ToolTip"))
        Button_A10C.UseVisualStyleBackColor = False
        '
        'Panel_A10Cv2
        '
        Panel_A10Cv2.Controls.Add(MetroSetCheckBox_A10Cv2)
        Panel_A10Cv2.Controls.Add(Button_INSTALL_A10Cv2)
        Panel_A10Cv2.Controls.Add(Button_UNINSTALL_A10Cv2)
        Panel_A10Cv2.Controls.Add(Button_MANUAL_A10Cv2)
        Panel_A10Cv2.Controls.Add(Button_SHOP_A10Cv2)
        Panel_A10Cv2.Controls.Add(Button_STEAM_A10C_v2)
        Panel_A10Cv2.Controls.Add(Button_A10C_II)
        Panel_A10Cv2.Location = New System.Drawing.Point(405, 3)
        Panel_A10Cv2.Name = "Panel_A10Cv2"
        Panel_A10Cv2.Size = New System.Drawing.Size(195, 286)
        Panel_A10Cv2.TabIndex = 1553
        Panel_A10Cv2.Tag = "DCS, Eagle Dynamics, Attack, Digital"
        '
        'MetroSetCheckBox_A10Cv2
        '
        MetroSetCheckBox_A10Cv2.BackColor = System.Drawing.Color.Transparent
        MetroSetCheckBox_A10Cv2.BackgroundColor = System.Drawing.Color.White
        MetroSetCheckBox_A10Cv2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox_A10Cv2.Checked = False
        MetroSetCheckBox_A10Cv2.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox_A10Cv2.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_A10Cv2.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetCheckBox_A10Cv2.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox_A10Cv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_A10Cv2.IsDerivedStyle = True
        MetroSetCheckBox_A10Cv2.Location = New System.Drawing.Point(11, 266)
        MetroSetCheckBox_A10Cv2.Name = "MetroSetCheckBox_A10Cv2"
        MetroSetCheckBox_A10Cv2.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_A10Cv2.Size = New System.Drawing.Size(17, 16)
        MetroSetCheckBox_A10Cv2.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_A10Cv2.StyleManager = StyleManager1
        MetroSetCheckBox_A10Cv2.TabIndex = 1236
        MetroSetCheckBox_A10Cv2.TabStop = False
        MetroSetCheckBox_A10Cv2.ThemeAuthor = "Narwin"
        MetroSetCheckBox_A10Cv2.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_A10Cv2, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_A10Cv2
        '
        Button_INSTALL_A10Cv2.BackColor = System.Drawing.Color.White
        Button_INSTALL_A10Cv2.BackgroundImage = CType(resources.GetObject("Button_INSTALL_A10Cv2.BackgroundImage"), System.Drawing.Image)
        Button_INSTALL_A10Cv2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_INSTALL_A10Cv2.Cursor = System.Windows.Forms.Cursors.Hand
        Button_INSTALL_A10Cv2.FlatAppearance.BorderSize = 0
        Button_INSTALL_A10Cv2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_INSTALL_A10Cv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_A10Cv2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_INSTALL_A10Cv2.Location = New System.Drawing.Point(34, 266)
        Button_INSTALL_A10Cv2.Name = "Button_INSTALL_A10Cv2"
        Button_INSTALL_A10Cv2.Size = New System.Drawing.Size(16, 16)
        Button_INSTALL_A10Cv2.TabIndex = 1248
        Button_INSTALL_A10Cv2.TabStop = False
        Button_INSTALL_A10Cv2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_A10Cv2, "Install Module")
        Button_INSTALL_A10Cv2.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_A10Cv2
        '
        Button_UNINSTALL_A10Cv2.BackColor = System.Drawing.Color.White
        Button_UNINSTALL_A10Cv2.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_A10Cv2.BackgroundImage"), System.Drawing.Image)
        Button_UNINSTALL_A10Cv2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_UNINSTALL_A10Cv2.Cursor = System.Windows.Forms.Cursors.Hand
        Button_UNINSTALL_A10Cv2.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_A10Cv2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_UNINSTALL_A10Cv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_A10Cv2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_UNINSTALL_A10Cv2.Location = New System.Drawing.Point(56, 266)
        Button_UNINSTALL_A10Cv2.Name = "Button_UNINSTALL_A10Cv2"
        Button_UNINSTALL_A10Cv2.Size = New System.Drawing.Size(16, 16)
        Button_UNINSTALL_A10Cv2.TabIndex = 1249
        Button_UNINSTALL_A10Cv2.TabStop = False
        Button_UNINSTALL_A10Cv2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_A10Cv2, "Uninstall Module")
        Button_UNINSTALL_A10Cv2.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_A10Cv2
        '
        Button_MANUAL_A10Cv2.BackColor = System.Drawing.Color.White
        Button_MANUAL_A10Cv2.BackgroundImage = CType(resources.GetObject("Button_MANUAL_A10Cv2.BackgroundImage"), System.Drawing.Image)
        Button_MANUAL_A10Cv2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_MANUAL_A10Cv2.Cursor = System.Windows.Forms.Cursors.Hand
        Button_MANUAL_A10Cv2.FlatAppearance.BorderSize = 0
        Button_MANUAL_A10Cv2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_MANUAL_A10Cv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_A10Cv2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_MANUAL_A10Cv2.Location = New System.Drawing.Point(79, 266)
        Button_MANUAL_A10Cv2.Name = "Button_MANUAL_A10Cv2"
        Button_MANUAL_A10Cv2.Size = New System.Drawing.Size(16, 16)
        Button_MANUAL_A10Cv2.TabIndex = 1250
        Button_MANUAL_A10Cv2.TabStop = False
        Button_MANUAL_A10Cv2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_A10Cv2, "Module Manuals")
        Button_MANUAL_A10Cv2.UseVisualStyleBackColor = False
        '
        'Button_SHOP_A10Cv2
        '
        Button_SHOP_A10Cv2.BackColor = System.Drawing.Color.White
        Button_SHOP_A10Cv2.BackgroundImage = CType(resources.GetObject("Button_SHOP_A10Cv2.BackgroundImage"), System.Drawing.Image)
        Button_SHOP_A10Cv2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SHOP_A10Cv2.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SHOP_A10Cv2.FlatAppearance.BorderSize = 0
        Button_SHOP_A10Cv2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SHOP_A10Cv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_A10Cv2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SHOP_A10Cv2.Location = New System.Drawing.Point(100, 266)
        Button_SHOP_A10Cv2.Name = "Button_SHOP_A10Cv2"
        Button_SHOP_A10Cv2.Size = New System.Drawing.Size(16, 16)
        Button_SHOP_A10Cv2.TabIndex = 1251
        Button_SHOP_A10Cv2.TabStop = False
        Button_SHOP_A10Cv2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_A10Cv2, "Module ED E-Shop Page")
        Button_SHOP_A10Cv2.UseVisualStyleBackColor = False
        '
        'Button_STEAM_A10C_v2
        '
        Button_STEAM_A10C_v2.BackColor = System.Drawing.Color.White
        Button_STEAM_A10C_v2.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10C_v2.BackgroundImage"), System.Drawing.Image)
        Button_STEAM_A10C_v2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_STEAM_A10C_v2.Cursor = System.Windows.Forms.Cursors.Hand
        Button_STEAM_A10C_v2.FlatAppearance.BorderSize = 0
        Button_STEAM_A10C_v2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_STEAM_A10C_v2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_A10C_v2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_STEAM_A10C_v2.Location = New System.Drawing.Point(122, 266)
        Button_STEAM_A10C_v2.Name = "Button_STEAM_A10C_v2"
        Button_STEAM_A10C_v2.Size = New System.Drawing.Size(16, 16)
        Button_STEAM_A10C_v2.TabIndex = 1392
        Button_STEAM_A10C_v2.TabStop = False
        Button_STEAM_A10C_v2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_A10C_v2, "Module Steam Shop Page")
        Button_STEAM_A10C_v2.UseVisualStyleBackColor = False
        '
        'Button_A10C_II
        '
        Button_A10C_II.BackColor = System.Drawing.SystemColors.Control
        Button_A10C_II.BackgroundImage = My.Resources.Resources.MODULE_A10CV2
        Button_A10C_II.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Button_A10C_II.Cursor = System.Windows.Forms.Cursors.Hand
        Button_A10C_II.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_A10C_II.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Button_A10C_II.ForeColor = System.Drawing.Color.Black
        Button_A10C_II.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_A10C_II.Location = New System.Drawing.Point(4, 4)
        Button_A10C_II.Name = "Button_A10C_II"
        Button_A10C_II.Size = New System.Drawing.Size(190, 282)
        Button_A10C_II.TabIndex = 1504
        Button_A10C_II.TabStop = False
        Button_A10C_II.Tag = "MODULE"
        Button_A10C_II.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Button_A10C_II.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_A10C_II, resources.GetString("Button_A10C_II.ToolTip"))
        Button_A10C_II.UseVisualStyleBackColor = False
        '
        'Panel_AJS37
        '
        Panel_AJS37.Controls.Add(MetroSetCheckBox_AJS37)
        Panel_AJS37.Controls.Add(Button_INSTALL_AJS37)
        Panel_AJS37.Controls.Add(Button_UNINSTALL_AJS37)
        Panel_AJS37.Controls.Add(Button_MANUAL_AJS37)
        Panel_AJS37.Controls.Add(Button_SHOP_AJS37)
        Panel_AJS37.Controls.Add(Button_STEAM_AJS37)
        Panel_AJS37.Controls.Add(Button_AJS37)
        Panel_AJS37.Location = New System.Drawing.Point(606, 3)
        Panel_AJS37.Name = "Panel_AJS37"
        Panel_AJS37.Size = New System.Drawing.Size(195, 286)
        Panel_AJS37.TabIndex = 1552
        Panel_AJS37.Tag = "DCS, HeatBlur, Attack, PostWar"
        '
        'MetroSetCheckBox_AJS37
        '
        MetroSetCheckBox_AJS37.BackColor = System.Drawing.Color.Transparent
        MetroSetCheckBox_AJS37.BackgroundColor = System.Drawing.Color.White
        MetroSetCheckBox_AJS37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox_AJS37.Checked = False
        MetroSetCheckBox_AJS37.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox_AJS37.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_AJS37.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetCheckBox_AJS37.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox_AJS37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_AJS37.IsDerivedStyle = True
        MetroSetCheckBox_AJS37.Location = New System.Drawing.Point(11, 266)
        MetroSetCheckBox_AJS37.Name = "MetroSetCheckBox_AJS37"
        MetroSetCheckBox_AJS37.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_AJS37.Size = New System.Drawing.Size(17, 16)
        MetroSetCheckBox_AJS37.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_AJS37.StyleManager = StyleManager1
        MetroSetCheckBox_AJS37.TabIndex = 1237
        MetroSetCheckBox_AJS37.TabStop = False
        MetroSetCheckBox_AJS37.ThemeAuthor = "Narwin"
        MetroSetCheckBox_AJS37.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_AJS37, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_AJS37
        '
        Button_INSTALL_AJS37.BackColor = System.Drawing.Color.White
        Button_INSTALL_AJS37.BackgroundImage = CType(resources.GetObject("Button_INSTALL_AJS37.BackgroundImage"), System.Drawing.Image)
        Button_INSTALL_AJS37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_INSTALL_AJS37.Cursor = System.Windows.Forms.Cursors.Hand
        Button_INSTALL_AJS37.FlatAppearance.BorderSize = 0
        Button_INSTALL_AJS37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_INSTALL_AJS37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_AJS37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_INSTALL_AJS37.Location = New System.Drawing.Point(34, 266)
        Button_INSTALL_AJS37.Name = "Button_INSTALL_AJS37"
        Button_INSTALL_AJS37.Size = New System.Drawing.Size(16, 16)
        Button_INSTALL_AJS37.TabIndex = 1252
        Button_INSTALL_AJS37.TabStop = False
        Button_INSTALL_AJS37.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_AJS37, "Install Module")
        Button_INSTALL_AJS37.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_AJS37
        '
        Button_UNINSTALL_AJS37.BackColor = System.Drawing.Color.White
        Button_UNINSTALL_AJS37.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_AJS37.BackgroundImage"), System.Drawing.Image)
        Button_UNINSTALL_AJS37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_UNINSTALL_AJS37.Cursor = System.Windows.Forms.Cursors.Hand
        Button_UNINSTALL_AJS37.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_AJS37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_UNINSTALL_AJS37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_AJS37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_UNINSTALL_AJS37.Location = New System.Drawing.Point(56, 266)
        Button_UNINSTALL_AJS37.Name = "Button_UNINSTALL_AJS37"
        Button_UNINSTALL_AJS37.Size = New System.Drawing.Size(16, 16)
        Button_UNINSTALL_AJS37.TabIndex = 1253
        Button_UNINSTALL_AJS37.TabStop = False
        Button_UNINSTALL_AJS37.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_AJS37, "Uninstall Module")
        Button_UNINSTALL_AJS37.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_AJS37
        '
        Button_MANUAL_AJS37.BackColor = System.Drawing.Color.White
        Button_MANUAL_AJS37.BackgroundImage = CType(resources.GetObject("Button_MANUAL_AJS37.BackgroundImage"), System.Drawing.Image)
        Button_MANUAL_AJS37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_MANUAL_AJS37.Cursor = System.Windows.Forms.Cursors.Hand
        Button_MANUAL_AJS37.FlatAppearance.BorderSize = 0
        Button_MANUAL_AJS37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_MANUAL_AJS37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_AJS37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_MANUAL_AJS37.Location = New System.Drawing.Point(79, 266)
        Button_MANUAL_AJS37.Name = "Button_MANUAL_AJS37"
        Button_MANUAL_AJS37.Size = New System.Drawing.Size(16, 16)
        Button_MANUAL_AJS37.TabIndex = 1254
        Button_MANUAL_AJS37.TabStop = False
        Button_MANUAL_AJS37.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_AJS37, "Module Manuals")
        Button_MANUAL_AJS37.UseVisualStyleBackColor = False
        '
        'Button_SHOP_AJS37
        '
        Button_SHOP_AJS37.BackColor = System.Drawing.Color.White
        Button_SHOP_AJS37.BackgroundImage = CType(resources.GetObject("Button_SHOP_AJS37.BackgroundImage"), System.Drawing.Image)
        Button_SHOP_AJS37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SHOP_AJS37.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SHOP_AJS37.FlatAppearance.BorderSize = 0
        Button_SHOP_AJS37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SHOP_AJS37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_AJS37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SHOP_AJS37.Location = New System.Drawing.Point(102, 266)
        Button_SHOP_AJS37.Name = "Button_SHOP_AJS37"
        Button_SHOP_AJS37.Size = New System.Drawing.Size(16, 16)
        Button_SHOP_AJS37.TabIndex = 1255
        Button_SHOP_AJS37.TabStop = False
        Button_SHOP_AJS37.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_AJS37, "Module ED E-Shop Page")
        Button_SHOP_AJS37.UseVisualStyleBackColor = False
        '
        'Button_STEAM_AJS37
        '
        Button_STEAM_AJS37.BackColor = System.Drawing.Color.White
        Button_STEAM_AJS37.BackgroundImage = CType(resources.GetObject("Button_STEAM_AJS37.BackgroundImage"), System.Drawing.Image)
        Button_STEAM_AJS37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_STEAM_AJS37.Cursor = System.Windows.Forms.Cursors.Hand
        Button_STEAM_AJS37.FlatAppearance.BorderSize = 0
        Button_STEAM_AJS37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_STEAM_AJS37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_AJS37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_STEAM_AJS37.Location = New System.Drawing.Point(124, 266)
        Button_STEAM_AJS37.Name = "Button_STEAM_AJS37"
        Button_STEAM_AJS37.Size = New System.Drawing.Size(16, 16)
        Button_STEAM_AJS37.TabIndex = 1393
        Button_STEAM_AJS37.TabStop = False
        Button_STEAM_AJS37.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_AJS37, "Module Steam Shop Page")
        Button_STEAM_AJS37.UseVisualStyleBackColor = False
        '
        'Button_AJS37
        '
        Button_AJS37.BackColor = System.Drawing.SystemColors.Control
        Button_AJS37.BackgroundImage = My.Resources.Resources.MODULE_AJS37
        Button_AJS37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Button_AJS37.Cursor = System.Windows.Forms.Cursors.Hand
        Button_AJS37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_AJS37.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Button_AJS37.ForeColor = System.Drawing.Color.Black
        Button_AJS37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_AJS37.Location = New System.Drawing.Point(4, 4)
        Button_AJS37.Name = "Button_AJS37"
        Button_AJS37.Size = New System.Drawing.Size(190, 282)
        Button_AJS37.TabIndex = 1505
        Button_AJS37.TabStop = False
        Button_AJS37.Tag = "MODULE"
        Button_AJS37.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Button_AJS37.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_AJS37, resources.GetString("Button_AJS37.ToolTip"))
        Button_AJS37.UseVisualStyleBackColor = False
        '
        'Panel_AV8B
        '
        Panel_AV8B.Controls.Add(MetroSetCheckBox_AV8BNA)
        Panel_AV8B.Controls.Add(Button_INSTALL_AV8BNA)
        Panel_AV8B.Controls.Add(Button_UNINSTALL_AV8BNA)
        Panel_AV8B.Controls.Add(Button_MANUAL_AV8BNA)
        Panel_AV8B.Controls.Add(Button_SHOP_AV8BNA)
        Panel_AV8B.Controls.Add(Button_STEAM_AV8B)
        Panel_AV8B.Controls.Add(Button_AV8B)
        Panel_AV8B.Location = New System.Drawing.Point(807, 3)
        Panel_AV8B.Name = "Panel_AV8B"
        Panel_AV8B.Size = New System.Drawing.Size(195, 286)
        Panel_AV8B.TabIndex = 1551
        Panel_AV8B.Tag = "DCS, RazBAM, Multi, Digital"
        '
        'MetroSetCheckBox_AV8BNA
        '
        MetroSetCheckBox_AV8BNA.BackColor = System.Drawing.Color.Transparent
        MetroSetCheckBox_AV8BNA.BackgroundColor = System.Drawing.Color.White
        MetroSetCheckBox_AV8BNA.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox_AV8BNA.Checked = False
        MetroSetCheckBox_AV8BNA.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox_AV8BNA.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_AV8BNA.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetCheckBox_AV8BNA.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox_AV8BNA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_AV8BNA.IsDerivedStyle = True
        MetroSetCheckBox_AV8BNA.Location = New System.Drawing.Point(11, 266)
        MetroSetCheckBox_AV8BNA.Name = "MetroSetCheckBox_AV8BNA"
        MetroSetCheckBox_AV8BNA.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_AV8BNA.Size = New System.Drawing.Size(17, 16)
        MetroSetCheckBox_AV8BNA.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_AV8BNA.StyleManager = StyleManager1
        MetroSetCheckBox_AV8BNA.TabIndex = 1238
        MetroSetCheckBox_AV8BNA.TabStop = False
        MetroSetCheckBox_AV8BNA.ThemeAuthor = "Narwin"
        MetroSetCheckBox_AV8BNA.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_AV8BNA, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_AV8BNA
        '
        Button_INSTALL_AV8BNA.BackColor = System.Drawing.Color.White
        Button_INSTALL_AV8BNA.BackgroundImage = CType(resources.GetObject("Button_INSTALL_AV8BNA.BackgroundImage"), System.Drawing.Image)
        Button_INSTALL_AV8BNA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_INSTALL_AV8BNA.Cursor = System.Windows.Forms.Cursors.Hand
        Button_INSTALL_AV8BNA.FlatAppearance.BorderSize = 0
        Button_INSTALL_AV8BNA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_INSTALL_AV8BNA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_AV8BNA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_INSTALL_AV8BNA.Location = New System.Drawing.Point(34, 266)
        Button_INSTALL_AV8BNA.Name = "Button_INSTALL_AV8BNA"
        Button_INSTALL_AV8BNA.Size = New System.Drawing.Size(16, 16)
        Button_INSTALL_AV8BNA.TabIndex = 1256
        Button_INSTALL_AV8BNA.TabStop = False
        Button_INSTALL_AV8BNA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_AV8BNA, "Install Module")
        Button_INSTALL_AV8BNA.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_AV8BNA
        '
        Button_UNINSTALL_AV8BNA.BackColor = System.Drawing.Color.White
        Button_UNINSTALL_AV8BNA.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_AV8BNA.BackgroundImage"), System.Drawing.Image)
        Button_UNINSTALL_AV8BNA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_UNINSTALL_AV8BNA.Cursor = System.Windows.Forms.Cursors.Hand
        Button_UNINSTALL_AV8BNA.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_AV8BNA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_UNINSTALL_AV8BNA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_AV8BNA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_UNINSTALL_AV8BNA.Location = New System.Drawing.Point(56, 266)
        Button_UNINSTALL_AV8BNA.Name = "Button_UNINSTALL_AV8BNA"
        Button_UNINSTALL_AV8BNA.Size = New System.Drawing.Size(16, 16)
        Button_UNINSTALL_AV8BNA.TabIndex = 1257
        Button_UNINSTALL_AV8BNA.TabStop = False
        Button_UNINSTALL_AV8BNA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_AV8BNA, "Uninstall Module")
        Button_UNINSTALL_AV8BNA.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_AV8BNA
        '
        Button_MANUAL_AV8BNA.BackColor = System.Drawing.Color.White
        Button_MANUAL_AV8BNA.BackgroundImage = CType(resources.GetObject("Button_MANUAL_AV8BNA.BackgroundImage"), System.Drawing.Image)
        Button_MANUAL_AV8BNA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_MANUAL_AV8BNA.Cursor = System.Windows.Forms.Cursors.Hand
        Button_MANUAL_AV8BNA.FlatAppearance.BorderSize = 0
        Button_MANUAL_AV8BNA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_MANUAL_AV8BNA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_AV8BNA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_MANUAL_AV8BNA.Location = New System.Drawing.Point(79, 266)
        Button_MANUAL_AV8BNA.Name = "Button_MANUAL_AV8BNA"
        Button_MANUAL_AV8BNA.Size = New System.Drawing.Size(16, 16)
        Button_MANUAL_AV8BNA.TabIndex = 1258
        Button_MANUAL_AV8BNA.TabStop = False
        Button_MANUAL_AV8BNA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_AV8BNA, "Module Manuals")
        Button_MANUAL_AV8BNA.UseVisualStyleBackColor = False
        '
        'Button_SHOP_AV8BNA
        '
        Button_SHOP_AV8BNA.BackColor = System.Drawing.Color.White
        Button_SHOP_AV8BNA.BackgroundImage = CType(resources.GetObject("Button_SHOP_AV8BNA.BackgroundImage"), System.Drawing.Image)
        Button_SHOP_AV8BNA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SHOP_AV8BNA.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SHOP_AV8BNA.FlatAppearance.BorderSize = 0
        Button_SHOP_AV8BNA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SHOP_AV8BNA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_AV8BNA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SHOP_AV8BNA.Location = New System.Drawing.Point(102, 266)
        Button_SHOP_AV8BNA.Name = "Button_SHOP_AV8BNA"
        Button_SHOP_AV8BNA.Size = New System.Drawing.Size(16, 16)
        Button_SHOP_AV8BNA.TabIndex = 1259
        Button_SHOP_AV8BNA.TabStop = False
        Button_SHOP_AV8BNA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_AV8BNA, "Module ED E-Shop Page")
        Button_SHOP_AV8BNA.UseVisualStyleBackColor = False
        '
        'Button_STEAM_AV8B
        '
        Button_STEAM_AV8B.BackColor = System.Drawing.Color.White
        Button_STEAM_AV8B.BackgroundImage = CType(resources.GetObject("Button_STEAM_AV8B.BackgroundImage"), System.Drawing.Image)
        Button_STEAM_AV8B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_STEAM_AV8B.Cursor = System.Windows.Forms.Cursors.Hand
        Button_STEAM_AV8B.FlatAppearance.BorderSize = 0
        Button_STEAM_AV8B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_STEAM_AV8B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_AV8B.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_STEAM_AV8B.Location = New System.Drawing.Point(124, 266)
        Button_STEAM_AV8B.Name = "Button_STEAM_AV8B"
        Button_STEAM_AV8B.Size = New System.Drawing.Size(16, 16)
        Button_STEAM_AV8B.TabIndex = 1394
        Button_STEAM_AV8B.TabStop = False
        Button_STEAM_AV8B.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_AV8B, "Module Steam Shop Page")
        Button_STEAM_AV8B.UseVisualStyleBackColor = False
        '
        'Button_AV8B
        '
        Button_AV8B.BackColor = System.Drawing.SystemColors.Control
        Button_AV8B.BackgroundImage = My.Resources.Resources.MODULE_AV8BNA
        Button_AV8B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Button_AV8B.Cursor = System.Windows.Forms.Cursors.Hand
        Button_AV8B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_AV8B.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Button_AV8B.ForeColor = System.Drawing.Color.Black
        Button_AV8B.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_AV8B.Location = New System.Drawing.Point(4, 4)
        Button_AV8B.Name = "Button_AV8B"
        Button_AV8B.Size = New System.Drawing.Size(190, 282)
        Button_AV8B.TabIndex = 1506
        Button_AV8B.TabStop = False
        Button_AV8B.Tag = "MODULE"
        Button_AV8B.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Button_AV8B.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_AV8B, "DCS: AV-8B-NA Harrier II")
        Button_AV8B.UseVisualStyleBackColor = False
        '
        'Panel_C101
        '
        Panel_C101.Controls.Add(MetroSetCheckBox_C101CCEB)
        Panel_C101.Controls.Add(Button_INSTALL_C101CCEB)
        Panel_C101.Controls.Add(Button_UNINSTALL_C101CCEB)
        Panel_C101.Controls.Add(Button_MANUAL_C101CCEB)
        Panel_C101.Controls.Add(Button_SHOP_C101CCEB)
        Panel_C101.Controls.Add(Button_STEAM_C101)
        Panel_C101.Controls.Add(Button_C101CCEB)
        Panel_C101.Location = New System.Drawing.Point(1008, 3)
        Panel_C101.Name = "Panel_C101"
        Panel_C101.Size = New System.Drawing.Size(195, 286)
        Panel_C101.TabIndex = 1550
        Panel_C101.Tag = "DCS, AvioDev, LT-ATK, Digital"
        '
        'MetroSetCheckBox_C101CCEB
        '
        MetroSetCheckBox_C101CCEB.BackColor = System.Drawing.Color.Transparent
        MetroSetCheckBox_C101CCEB.BackgroundColor = System.Drawing.Color.White
        MetroSetCheckBox_C101CCEB.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox_C101CCEB.Checked = False
        MetroSetCheckBox_C101CCEB.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox_C101CCEB.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_C101CCEB.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetCheckBox_C101CCEB.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox_C101CCEB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_C101CCEB.IsDerivedStyle = True
        MetroSetCheckBox_C101CCEB.Location = New System.Drawing.Point(11, 266)
        MetroSetCheckBox_C101CCEB.Name = "MetroSetCheckBox_C101CCEB"
        MetroSetCheckBox_C101CCEB.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_C101CCEB.Size = New System.Drawing.Size(17, 16)
        MetroSetCheckBox_C101CCEB.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_C101CCEB.StyleManager = StyleManager1
        MetroSetCheckBox_C101CCEB.TabIndex = 1239
        MetroSetCheckBox_C101CCEB.TabStop = False
        MetroSetCheckBox_C101CCEB.ThemeAuthor = "Narwin"
        MetroSetCheckBox_C101CCEB.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_C101CCEB, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_C101CCEB
        '
        Button_INSTALL_C101CCEB.BackColor = System.Drawing.Color.White
        Button_INSTALL_C101CCEB.BackgroundImage = CType(resources.GetObject("Button_INSTALL_C101CCEB.BackgroundImage"), System.Drawing.Image)
        Button_INSTALL_C101CCEB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_INSTALL_C101CCEB.Cursor = System.Windows.Forms.Cursors.Hand
        Button_INSTALL_C101CCEB.FlatAppearance.BorderSize = 0
        Button_INSTALL_C101CCEB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_INSTALL_C101CCEB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_C101CCEB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_INSTALL_C101CCEB.Location = New System.Drawing.Point(34, 266)
        Button_INSTALL_C101CCEB.Name = "Button_INSTALL_C101CCEB"
        Button_INSTALL_C101CCEB.Size = New System.Drawing.Size(16, 16)
        Button_INSTALL_C101CCEB.TabIndex = 1260
        Button_INSTALL_C101CCEB.TabStop = False
        Button_INSTALL_C101CCEB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_C101CCEB, "Install Module")
        Button_INSTALL_C101CCEB.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_C101CCEB
        '
        Button_UNINSTALL_C101CCEB.BackColor = System.Drawing.Color.White
        Button_UNINSTALL_C101CCEB.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_C101CCEB.BackgroundImage"), System.Drawing.Image)
        Button_UNINSTALL_C101CCEB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_UNINSTALL_C101CCEB.Cursor = System.Windows.Forms.Cursors.Hand
        Button_UNINSTALL_C101CCEB.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_C101CCEB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_UNINSTALL_C101CCEB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_C101CCEB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_UNINSTALL_C101CCEB.Location = New System.Drawing.Point(56, 266)
        Button_UNINSTALL_C101CCEB.Name = "Button_UNINSTALL_C101CCEB"
        Button_UNINSTALL_C101CCEB.Size = New System.Drawing.Size(16, 16)
        Button_UNINSTALL_C101CCEB.TabIndex = 1261
        Button_UNINSTALL_C101CCEB.TabStop = False
        Button_UNINSTALL_C101CCEB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_C101CCEB, "Uninstall Module")
        Button_UNINSTALL_C101CCEB.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_C101CCEB
        '
        Button_MANUAL_C101CCEB.BackColor = System.Drawing.Color.White
        Button_MANUAL_C101CCEB.BackgroundImage = CType(resources.GetObject("Button_MANUAL_C101CCEB.BackgroundImage"), System.Drawing.Image)
        Button_MANUAL_C101CCEB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_MANUAL_C101CCEB.Cursor = System.Windows.Forms.Cursors.Hand
        Button_MANUAL_C101CCEB.FlatAppearance.BorderSize = 0
        Button_MANUAL_C101CCEB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_MANUAL_C101CCEB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_C101CCEB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_MANUAL_C101CCEB.Location = New System.Drawing.Point(79, 266)
        Button_MANUAL_C101CCEB.Name = "Button_MANUAL_C101CCEB"
        Button_MANUAL_C101CCEB.Size = New System.Drawing.Size(16, 16)
        Button_MANUAL_C101CCEB.TabIndex = 1262
        Button_MANUAL_C101CCEB.TabStop = False
        Button_MANUAL_C101CCEB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_C101CCEB, "Module Manuals")
        Button_MANUAL_C101CCEB.UseVisualStyleBackColor = False
        '
        'Button_SHOP_C101CCEB
        '
        Button_SHOP_C101CCEB.BackColor = System.Drawing.Color.White
        Button_SHOP_C101CCEB.BackgroundImage = CType(resources.GetObject("Button_SHOP_C101CCEB.BackgroundImage"), System.Drawing.Image)
        Button_SHOP_C101CCEB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SHOP_C101CCEB.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SHOP_C101CCEB.FlatAppearance.BorderSize = 0
        Button_SHOP_C101CCEB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SHOP_C101CCEB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_C101CCEB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SHOP_C101CCEB.Location = New System.Drawing.Point(102, 266)
        Button_SHOP_C101CCEB.Name = "Button_SHOP_C101CCEB"
        Button_SHOP_C101CCEB.Size = New System.Drawing.Size(16, 16)
        Button_SHOP_C101CCEB.TabIndex = 1263
        Button_SHOP_C101CCEB.TabStop = False
        Button_SHOP_C101CCEB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_C101CCEB, "Module ED E-Shop Page")
        Button_SHOP_C101CCEB.UseVisualStyleBackColor = False
        '
        'Button_STEAM_C101
        '
        Button_STEAM_C101.BackColor = System.Drawing.Color.White
        Button_STEAM_C101.BackgroundImage = CType(resources.GetObject("Button_STEAM_C101.BackgroundImage"), System.Drawing.Image)
        Button_STEAM_C101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_STEAM_C101.Cursor = System.Windows.Forms.Cursors.Hand
        Button_STEAM_C101.FlatAppearance.BorderSize = 0
        Button_STEAM_C101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_STEAM_C101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_C101.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_STEAM_C101.Location = New System.Drawing.Point(124, 266)
        Button_STEAM_C101.Name = "Button_STEAM_C101"
        Button_STEAM_C101.Size = New System.Drawing.Size(16, 16)
        Button_STEAM_C101.TabIndex = 1395
        Button_STEAM_C101.TabStop = False
        Button_STEAM_C101.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_C101, "Module Steam Shop Page")
        Button_STEAM_C101.UseVisualStyleBackColor = False
        '
        'Button_C101CCEB
        '
        Button_C101CCEB.BackColor = System.Drawing.SystemColors.Control
        Button_C101CCEB.BackgroundImage = My.Resources.Resources.MODULE_C101CCEB
        Button_C101CCEB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Button_C101CCEB.Cursor = System.Windows.Forms.Cursors.Hand
        Button_C101CCEB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_C101CCEB.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Button_C101CCEB.ForeColor = System.Drawing.Color.Black
        Button_C101CCEB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_C101CCEB.Location = New System.Drawing.Point(4, 4)
        Button_C101CCEB.Name = "Button_C101CCEB"
        Button_C101CCEB.Size = New System.Drawing.Size(190, 282)
        Button_C101CCEB.TabIndex = 1507
        Button_C101CCEB.TabStop = False
        Button_C101CCEB.Tag = "MODULE"
        Button_C101CCEB.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Button_C101CCEB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_C101CCEB, "DCS: C-101CC AvioJet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: C-101EB AvioJet")
        Button_C101CCEB.UseVisualStyleBackColor = False
        '
        'Panel_F14AB
        '
        Panel_F14AB.Controls.Add(MetroSetCheckBox_F14AB)
        Panel_F14AB.Controls.Add(Button_INSTALL_F14AB)
        Panel_F14AB.Controls.Add(Button_UNINSTALL_F14AB)
        Panel_F14AB.Controls.Add(Button_MANUAL_F14AB)
        Panel_F14AB.Controls.Add(Button_SHOP_F14AB)
        Panel_F14AB.Controls.Add(Button_STEAM_F14)
        Panel_F14AB.Controls.Add(Button_F14AB)
        Panel_F14AB.Location = New System.Drawing.Point(3, 295)
        Panel_F14AB.Name = "Panel_F14AB"
        Panel_F14AB.Size = New System.Drawing.Size(195, 286)
        Panel_F14AB.TabIndex = 1549
        Panel_F14AB.Tag = "DCS, HeatBlur, Fighter, Digital"
        '
        'MetroSetCheckBox_F14AB
        '
        MetroSetCheckBox_F14AB.BackColor = System.Drawing.Color.Transparent
        MetroSetCheckBox_F14AB.BackgroundColor = System.Drawing.Color.White
        MetroSetCheckBox_F14AB.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox_F14AB.Checked = False
        MetroSetCheckBox_F14AB.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox_F14AB.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_F14AB.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetCheckBox_F14AB.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox_F14AB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_F14AB.IsDerivedStyle = True
        MetroSetCheckBox_F14AB.Location = New System.Drawing.Point(11, 266)
        MetroSetCheckBox_F14AB.Name = "MetroSetCheckBox_F14AB"
        MetroSetCheckBox_F14AB.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_F14AB.Size = New System.Drawing.Size(17, 16)
        MetroSetCheckBox_F14AB.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_F14AB.StyleManager = StyleManager1
        MetroSetCheckBox_F14AB.TabIndex = 1271
        MetroSetCheckBox_F14AB.TabStop = False
        MetroSetCheckBox_F14AB.ThemeAuthor = "Narwin"
        MetroSetCheckBox_F14AB.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_F14AB, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_F14AB
        '
        Button_INSTALL_F14AB.BackColor = System.Drawing.Color.White
        Button_INSTALL_F14AB.BackgroundImage = CType(resources.GetObject("Button_INSTALL_F14AB.BackgroundImage"), System.Drawing.Image)
        Button_INSTALL_F14AB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_INSTALL_F14AB.Cursor = System.Windows.Forms.Cursors.Hand
        Button_INSTALL_F14AB.FlatAppearance.BorderSize = 0
        Button_INSTALL_F14AB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_INSTALL_F14AB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_F14AB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_INSTALL_F14AB.Location = New System.Drawing.Point(34, 266)
        Button_INSTALL_F14AB.Name = "Button_INSTALL_F14AB"
        Button_INSTALL_F14AB.Size = New System.Drawing.Size(16, 16)
        Button_INSTALL_F14AB.TabIndex = 1280
        Button_INSTALL_F14AB.TabStop = False
        Button_INSTALL_F14AB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_F14AB, "Install Module")
        Button_INSTALL_F14AB.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_F14AB
        '
        Button_UNINSTALL_F14AB.BackColor = System.Drawing.Color.White
        Button_UNINSTALL_F14AB.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_F14AB.BackgroundImage"), System.Drawing.Image)
    End Sub

End Class
