Imports System.ComponentModel

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart30()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(Form_Main))
        '
        'Button_UNINSTALL_CPN_F5E_BSR
        '
        Button_UNINSTALL_CPN_F5E_BSR.BackColor = Color.White
        Button_UNINSTALL_CPN_F5E_BSR.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F5E_BSR.BackgroundImage"), Image)
        Button_UNINSTALL_CPN_F5E_BSR.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_CPN_F5E_BSR.Cursor = Cursors.Hand
        Button_UNINSTALL_CPN_F5E_BSR.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_CPN_F5E_BSR.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_CPN_F5E_BSR.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_CPN_F5E_BSR.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_CPN_F5E_BSR.Location = New Point(56, 266)
        Button_UNINSTALL_CPN_F5E_BSR.Name = "Button_UNINSTALL_CPN_F5E_BSR"
        Button_UNINSTALL_CPN_F5E_BSR.Size = New Size(16, 16)
        Button_UNINSTALL_CPN_F5E_BSR.TabIndex = 1487
        Button_UNINSTALL_CPN_F5E_BSR.TabStop = False
        Button_UNINSTALL_CPN_F5E_BSR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_CPN_F5E_BSR, "Uninstall Module")
        Button_UNINSTALL_CPN_F5E_BSR.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F5E_BSR
        '
        Button_MANUAL_CPN_F5E_BSR.BackColor = Color.White
        Button_MANUAL_CPN_F5E_BSR.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F5E_BSR.BackgroundImage"), Image)
        Button_MANUAL_CPN_F5E_BSR.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_CPN_F5E_BSR.Cursor = Cursors.Hand
        Button_MANUAL_CPN_F5E_BSR.FlatAppearance.BorderSize = 0
        Button_MANUAL_CPN_F5E_BSR.FlatStyle = FlatStyle.Flat
        Button_MANUAL_CPN_F5E_BSR.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_CPN_F5E_BSR.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_CPN_F5E_BSR.Location = New Point(79, 266)
        Button_MANUAL_CPN_F5E_BSR.Name = "Button_MANUAL_CPN_F5E_BSR"
        Button_MANUAL_CPN_F5E_BSR.Size = New Size(16, 16)
        Button_MANUAL_CPN_F5E_BSR.TabIndex = 1488
        Button_MANUAL_CPN_F5E_BSR.TabStop = False
        Button_MANUAL_CPN_F5E_BSR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_CPN_F5E_BSR, "Module Manuals")
        Button_MANUAL_CPN_F5E_BSR.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F5E_BSR
        '
        Button_SHOP_CPN_F5E_BSR.BackColor = Color.White
        Button_SHOP_CPN_F5E_BSR.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F5E_BSR.BackgroundImage"), Image)
        Button_SHOP_CPN_F5E_BSR.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_CPN_F5E_BSR.Cursor = Cursors.Hand
        Button_SHOP_CPN_F5E_BSR.FlatAppearance.BorderSize = 0
        Button_SHOP_CPN_F5E_BSR.FlatStyle = FlatStyle.Flat
        Button_SHOP_CPN_F5E_BSR.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_CPN_F5E_BSR.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_CPN_F5E_BSR.Location = New Point(102, 266)
        Button_SHOP_CPN_F5E_BSR.Name = "Button_SHOP_CPN_F5E_BSR"
        Button_SHOP_CPN_F5E_BSR.Size = New Size(16, 16)
        Button_SHOP_CPN_F5E_BSR.TabIndex = 1489
        Button_SHOP_CPN_F5E_BSR.TabStop = False
        Button_SHOP_CPN_F5E_BSR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_CPN_F5E_BSR, "Module ED E-Shop Page")
        Button_SHOP_CPN_F5E_BSR.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F5E_BSR
        '
        MetroSetCheckBox_CPN_F5E_BSR.BackColor = Color.Transparent
        MetroSetCheckBox_CPN_F5E_BSR.BackgroundColor = Color.White
        MetroSetCheckBox_CPN_F5E_BSR.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetCheckBox_CPN_F5E_BSR.Checked = False
        MetroSetCheckBox_CPN_F5E_BSR.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetCheckBox_CPN_F5E_BSR.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_CPN_F5E_BSR.Cursor = Cursors.Hand
        MetroSetCheckBox_CPN_F5E_BSR.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetCheckBox_CPN_F5E_BSR.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_CPN_F5E_BSR.IsDerivedStyle = True
        MetroSetCheckBox_CPN_F5E_BSR.Location = New Point(11, 266)
        MetroSetCheckBox_CPN_F5E_BSR.Name = "MetroSetCheckBox_CPN_F5E_BSR"
        MetroSetCheckBox_CPN_F5E_BSR.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_CPN_F5E_BSR.Size = New Size(17, 16)
        MetroSetCheckBox_CPN_F5E_BSR.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_CPN_F5E_BSR.StyleManager = StyleManager1
        MetroSetCheckBox_CPN_F5E_BSR.TabIndex = 1485
        MetroSetCheckBox_CPN_F5E_BSR.TabStop = False
        MetroSetCheckBox_CPN_F5E_BSR.ThemeAuthor = "Narwin"
        MetroSetCheckBox_CPN_F5E_BSR.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_CPN_F5E_BSR, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_F5E_BSR
        '
        Button_STEAM_F5E_BSR.BackColor = Color.White
        Button_STEAM_F5E_BSR.BackgroundImage = CType(resources.GetObject("Button_STEAM_F5E_BSR.BackgroundImage"), Image)
        Button_STEAM_F5E_BSR.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_F5E_BSR.Cursor = Cursors.Hand
        Button_STEAM_F5E_BSR.FlatAppearance.BorderSize = 0
        Button_STEAM_F5E_BSR.FlatStyle = FlatStyle.Flat
        Button_STEAM_F5E_BSR.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_F5E_BSR.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_F5E_BSR.Location = New Point(124, 266)
        Button_STEAM_F5E_BSR.Name = "Button_STEAM_F5E_BSR"
        Button_STEAM_F5E_BSR.Size = New Size(16, 16)
        Button_STEAM_F5E_BSR.TabIndex = 1644
        Button_STEAM_F5E_BSR.TabStop = False
        Button_STEAM_F5E_BSR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_F5E_BSR, "Module Steam Shop Page")
        Button_STEAM_F5E_BSR.UseVisualStyleBackColor = False
        '
        'Button_CPN_F5E_BSR
        '
        Button_CPN_F5E_BSR.BackColor = SystemColors.Control
        Button_CPN_F5E_BSR.BackgroundImage = My.Resources.Resources.MODULE_CPN_F5E3_BSR
        Button_CPN_F5E_BSR.BackgroundImageLayout = ImageLayout.None
        Button_CPN_F5E_BSR.Cursor = Cursors.Hand
        Button_CPN_F5E_BSR.FlatStyle = FlatStyle.Flat
        Button_CPN_F5E_BSR.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Button_CPN_F5E_BSR.ForeColor = Color.Black
        Button_CPN_F5E_BSR.ImageAlign = ContentAlignment.MiddleRight
        Button_CPN_F5E_BSR.Location = New Point(4, 4)
        Button_CPN_F5E_BSR.Name = "Button_CPN_F5E_BSR"
        Button_CPN_F5E_BSR.Size = New Size(190, 282)
        Button_CPN_F5E_BSR.TabIndex = 1733
        Button_CPN_F5E_BSR.TabStop = False
        Button_CPN_F5E_BSR.Tag = "MODULE"
        Button_CPN_F5E_BSR.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_CPN_F5E_BSR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_CPN_F5E_BSR, "DCS: Black Sea Resolve '79 (F-5E) Campaign")
        Button_CPN_F5E_BSR.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F16_RF211
        '
        Panel_CPN_F16_RF211.Controls.Add(Button_INSTALL_CPN_F16C_RF211)
        Panel_CPN_F16_RF211.Controls.Add(Button_UNINSTALL_CPN_F16C_RF211)
        Panel_CPN_F16_RF211.Controls.Add(Button_MANUAL_CPN_F16C_RF211)
        Panel_CPN_F16_RF211.Controls.Add(Button_SHOP_CPN_F16C_RF211)
        Panel_CPN_F16_RF211.Controls.Add(MetroSetCheckBox_CPN_F16C_RF211)
        Panel_CPN_F16_RF211.Controls.Add(Button_STEAM_F16_RF211)
        Panel_CPN_F16_RF211.Controls.Add(Button_CPN_F16C_RF211)
        Panel_CPN_F16_RF211.Location = New Point(1008, 1755)
        Panel_CPN_F16_RF211.Name = "Panel_CPN_F16_RF211"
        Panel_CPN_F16_RF211.Size = New Size(195, 286)
        Panel_CPN_F16_RF211.TabIndex = 1770
        Panel_CPN_F16_RF211.Tag = "DCS, F16C, NTTR, Bunyap, Digital"
        '
        'Button_INSTALL_CPN_F16C_RF211
        '
        Button_INSTALL_CPN_F16C_RF211.BackColor = Color.White
        Button_INSTALL_CPN_F16C_RF211.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F16C_RF211.BackgroundImage"), Image)
        Button_INSTALL_CPN_F16C_RF211.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_CPN_F16C_RF211.Cursor = Cursors.Hand
        Button_INSTALL_CPN_F16C_RF211.FlatAppearance.BorderSize = 0
        Button_INSTALL_CPN_F16C_RF211.FlatStyle = FlatStyle.Flat
        Button_INSTALL_CPN_F16C_RF211.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_CPN_F16C_RF211.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_CPN_F16C_RF211.Location = New Point(34, 266)
        Button_INSTALL_CPN_F16C_RF211.Name = "Button_INSTALL_CPN_F16C_RF211"
        Button_INSTALL_CPN_F16C_RF211.Size = New Size(16, 16)
        Button_INSTALL_CPN_F16C_RF211.TabIndex = 1492
        Button_INSTALL_CPN_F16C_RF211.TabStop = False
        Button_INSTALL_CPN_F16C_RF211.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_CPN_F16C_RF211, "Install Module")
        Button_INSTALL_CPN_F16C_RF211.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F16C_RF211
        '
        Button_UNINSTALL_CPN_F16C_RF211.BackColor = Color.White
        Button_UNINSTALL_CPN_F16C_RF211.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F16C_RF211.BackgroundImage"), Image)
        Button_UNINSTALL_CPN_F16C_RF211.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_CPN_F16C_RF211.Cursor = Cursors.Hand
        Button_UNINSTALL_CPN_F16C_RF211.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_CPN_F16C_RF211.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_CPN_F16C_RF211.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_CPN_F16C_RF211.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_CPN_F16C_RF211.Location = New Point(56, 266)
        Button_UNINSTALL_CPN_F16C_RF211.Name = "Button_UNINSTALL_CPN_F16C_RF211"
        Button_UNINSTALL_CPN_F16C_RF211.Size = New Size(16, 16)
        Button_UNINSTALL_CPN_F16C_RF211.TabIndex = 1493
        Button_UNINSTALL_CPN_F16C_RF211.TabStop = False
        Button_UNINSTALL_CPN_F16C_RF211.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_CPN_F16C_RF211, "Uninstall Module")
        Button_UNINSTALL_CPN_F16C_RF211.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F16C_RF211
        '
        Button_MANUAL_CPN_F16C_RF211.BackColor = Color.White
        Button_MANUAL_CPN_F16C_RF211.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F16C_RF211.BackgroundImage"), Image)
        Button_MANUAL_CPN_F16C_RF211.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_CPN_F16C_RF211.Cursor = Cursors.Hand
        Button_MANUAL_CPN_F16C_RF211.FlatAppearance.BorderSize = 0
        Button_MANUAL_CPN_F16C_RF211.FlatStyle = FlatStyle.Flat
        Button_MANUAL_CPN_F16C_RF211.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_CPN_F16C_RF211.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_CPN_F16C_RF211.Location = New Point(79, 266)
        Button_MANUAL_CPN_F16C_RF211.Name = "Button_MANUAL_CPN_F16C_RF211"
        Button_MANUAL_CPN_F16C_RF211.Size = New Size(16, 16)
        Button_MANUAL_CPN_F16C_RF211.TabIndex = 1494
        Button_MANUAL_CPN_F16C_RF211.TabStop = False
        Button_MANUAL_CPN_F16C_RF211.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_CPN_F16C_RF211, "Module Manuals")
        Button_MANUAL_CPN_F16C_RF211.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F16C_RF211
        '
        Button_SHOP_CPN_F16C_RF211.BackColor = Color.White
        Button_SHOP_CPN_F16C_RF211.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F16C_RF211.BackgroundImage"), Image)
        Button_SHOP_CPN_F16C_RF211.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_CPN_F16C_RF211.Cursor = Cursors.Hand
        Button_SHOP_CPN_F16C_RF211.FlatAppearance.BorderSize = 0
        Button_SHOP_CPN_F16C_RF211.FlatStyle = FlatStyle.Flat
        Button_SHOP_CPN_F16C_RF211.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_CPN_F16C_RF211.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_CPN_F16C_RF211.Location = New Point(102, 266)
        Button_SHOP_CPN_F16C_RF211.Name = "Button_SHOP_CPN_F16C_RF211"
        Button_SHOP_CPN_F16C_RF211.Size = New Size(16, 16)
        Button_SHOP_CPN_F16C_RF211.TabIndex = 1495
        Button_SHOP_CPN_F16C_RF211.TabStop = False
        Button_SHOP_CPN_F16C_RF211.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_CPN_F16C_RF211, "Module ED E-Shop Page")
        Button_SHOP_CPN_F16C_RF211.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F16C_RF211
        '
        MetroSetCheckBox_CPN_F16C_RF211.BackColor = Color.Transparent
        MetroSetCheckBox_CPN_F16C_RF211.BackgroundColor = Color.White
        MetroSetCheckBox_CPN_F16C_RF211.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetCheckBox_CPN_F16C_RF211.Checked = False
        MetroSetCheckBox_CPN_F16C_RF211.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetCheckBox_CPN_F16C_RF211.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_CPN_F16C_RF211.Cursor = Cursors.Hand
        MetroSetCheckBox_CPN_F16C_RF211.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetCheckBox_CPN_F16C_RF211.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_CPN_F16C_RF211.IsDerivedStyle = True
        MetroSetCheckBox_CPN_F16C_RF211.Location = New Point(11, 266)
        MetroSetCheckBox_CPN_F16C_RF211.Name = "MetroSetCheckBox_CPN_F16C_RF211"
        MetroSetCheckBox_CPN_F16C_RF211.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_CPN_F16C_RF211.Size = New Size(17, 16)
        MetroSetCheckBox_CPN_F16C_RF211.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_CPN_F16C_RF211.StyleManager = StyleManager1
        MetroSetCheckBox_CPN_F16C_RF211.TabIndex = 1491
        MetroSetCheckBox_CPN_F16C_RF211.TabStop = False
        MetroSetCheckBox_CPN_F16C_RF211.ThemeAuthor = "Narwin"
        MetroSetCheckBox_CPN_F16C_RF211.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_CPN_F16C_RF211, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_F16_RF211
        '
        Button_STEAM_F16_RF211.BackColor = Color.White
        Button_STEAM_F16_RF211.BackgroundImage = CType(resources.GetObject("Button_STEAM_F16_RF211.BackgroundImage"), Image)
        Button_STEAM_F16_RF211.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_F16_RF211.Cursor = Cursors.Hand
        Button_STEAM_F16_RF211.FlatAppearance.BorderSize = 0
        Button_STEAM_F16_RF211.FlatStyle = FlatStyle.Flat
        Button_STEAM_F16_RF211.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_F16_RF211.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_F16_RF211.Location = New Point(124, 266)
        Button_STEAM_F16_RF211.Name = "Button_STEAM_F16_RF211"
        Button_STEAM_F16_RF211.Size = New Size(16, 16)
        Button_STEAM_F16_RF211.TabIndex = 1645
        Button_STEAM_F16_RF211.TabStop = False
        Button_STEAM_F16_RF211.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_F16_RF211, "Module Steam Shop Page")
        Button_STEAM_F16_RF211.UseVisualStyleBackColor = False
        '
        'Button_CPN_F16C_RF211
        '
        Button_CPN_F16C_RF211.BackColor = SystemColors.Control
        Button_CPN_F16C_RF211.BackgroundImage = My.Resources.Resources.MODULE_CPN_F16C_RF211
        Button_CPN_F16C_RF211.BackgroundImageLayout = ImageLayout.None
        Button_CPN_F16C_RF211.Cursor = Cursors.Hand
        Button_CPN_F16C_RF211.FlatStyle = FlatStyle.Flat
        Button_CPN_F16C_RF211.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Button_CPN_F16C_RF211.ForeColor = Color.Black
        Button_CPN_F16C_RF211.ImageAlign = ContentAlignment.MiddleRight
        Button_CPN_F16C_RF211.Location = New Point(4, 4)
        Button_CPN_F16C_RF211.Name = "Button_CPN_F16C_RF211"
        Button_CPN_F16C_RF211.Size = New Size(190, 282)
        Button_CPN_F16C_RF211.TabIndex = 1730
        Button_CPN_F16C_RF211.TabStop = False
        Button_CPN_F16C_RF211.Tag = "MODULE"
        Button_CPN_F16C_RF211.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_CPN_F16C_RF211.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_CPN_F16C_RF211, "DCS: Red Flag 21-1 (F-16CM) Campaign")
        Button_CPN_F16C_RF211.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F18_RS
        '
        Panel_CPN_F18_RS.Controls.Add(Button_INSTALL_CPN_F18C_RSC)
        Panel_CPN_F18_RS.Controls.Add(Button_UNINSTALL_CPN_F18C_RSC)
        Panel_CPN_F18_RS.Controls.Add(Button_MANUAL_CPN_F18C_RSC)
        Panel_CPN_F18_RS.Controls.Add(Button_SHOP_CPN_F18C_RSC)
        Panel_CPN_F18_RS.Controls.Add(MetroSetCheckBox_CPN_F18C_RSC)
        Panel_CPN_F18_RS.Controls.Add(Button_STEAM_FA18_RSC)
        Panel_CPN_F18_RS.Controls.Add(Button_CPN_F18C_RSC)
        Panel_CPN_F18_RS.Location = New Point(3, 2047)
        Panel_CPN_F18_RS.Name = "Panel_CPN_F18_RS"
        Panel_CPN_F18_RS.Size = New Size(195, 286)
        Panel_CPN_F18_RS.TabIndex = 1769
        Panel_CPN_F18_RS.Tag = "DCS, F18C, GULF, Inverted, Digital"
        '
        'Button_INSTALL_CPN_F18C_RSC
        '
        Button_INSTALL_CPN_F18C_RSC.BackColor = Color.White
        Button_INSTALL_CPN_F18C_RSC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F18C_RSC.BackgroundImage"), Image)
        Button_INSTALL_CPN_F18C_RSC.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_CPN_F18C_RSC.Cursor = Cursors.Hand
        Button_INSTALL_CPN_F18C_RSC.FlatAppearance.BorderSize = 0
        Button_INSTALL_CPN_F18C_RSC.FlatStyle = FlatStyle.Flat
        Button_INSTALL_CPN_F18C_RSC.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_CPN_F18C_RSC.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_CPN_F18C_RSC.Location = New Point(34, 266)
        Button_INSTALL_CPN_F18C_RSC.Name = "Button_INSTALL_CPN_F18C_RSC"
        Button_INSTALL_CPN_F18C_RSC.Size = New Size(16, 16)
        Button_INSTALL_CPN_F18C_RSC.TabIndex = 1498
        Button_INSTALL_CPN_F18C_RSC.TabStop = False
        Button_INSTALL_CPN_F18C_RSC.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_CPN_F18C_RSC, "Install Module")
        Button_INSTALL_CPN_F18C_RSC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F18C_RSC
        '
        Button_UNINSTALL_CPN_F18C_RSC.BackColor = Color.White
        Button_UNINSTALL_CPN_F18C_RSC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F18C_RSC.BackgroundImage"), Image)
        Button_UNINSTALL_CPN_F18C_RSC.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_CPN_F18C_RSC.Cursor = Cursors.Hand
        Button_UNINSTALL_CPN_F18C_RSC.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_CPN_F18C_RSC.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_CPN_F18C_RSC.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_CPN_F18C_RSC.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_CPN_F18C_RSC.Location = New Point(56, 266)
        Button_UNINSTALL_CPN_F18C_RSC.Name = "Button_UNINSTALL_CPN_F18C_RSC"
        Button_UNINSTALL_CPN_F18C_RSC.Size = New Size(16, 16)
        Button_UNINSTALL_CPN_F18C_RSC.TabIndex = 1499
        Button_UNINSTALL_CPN_F18C_RSC.TabStop = False
        Button_UNINSTALL_CPN_F18C_RSC.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_CPN_F18C_RSC, "Uninstall Module")
        Button_UNINSTALL_CPN_F18C_RSC.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F18C_RSC
        '
        Button_MANUAL_CPN_F18C_RSC.BackColor = Color.White
        Button_MANUAL_CPN_F18C_RSC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F18C_RSC.BackgroundImage"), Image)
        Button_MANUAL_CPN_F18C_RSC.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_CPN_F18C_RSC.Cursor = Cursors.Hand
        Button_MANUAL_CPN_F18C_RSC.FlatAppearance.BorderSize = 0
        Button_MANUAL_CPN_F18C_RSC.FlatStyle = FlatStyle.Flat
        Button_MANUAL_CPN_F18C_RSC.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_CPN_F18C_RSC.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_CPN_F18C_RSC.Location = New Point(79, 266)
        Button_MANUAL_CPN_F18C_RSC.Name = "Button_MANUAL_CPN_F18C_RSC"
        Button_MANUAL_CPN_F18C_RSC.Size = New Size(16, 16)
        Button_MANUAL_CPN_F18C_RSC.TabIndex = 1500
        Button_MANUAL_CPN_F18C_RSC.TabStop = False
        Button_MANUAL_CPN_F18C_RSC.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_CPN_F18C_RSC, "Module Manuals")
        Button_MANUAL_CPN_F18C_RSC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F18C_RSC
        '
        Button_SHOP_CPN_F18C_RSC.BackColor = Color.White
        Button_SHOP_CPN_F18C_RSC.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F18C_RSC.BackgroundImage"), Image)
        Button_SHOP_CPN_F18C_RSC.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_CPN_F18C_RSC.Cursor = Cursors.Hand
        Button_SHOP_CPN_F18C_RSC.FlatAppearance.BorderSize = 0
        Button_SHOP_CPN_F18C_RSC.FlatStyle = FlatStyle.Flat
        Button_SHOP_CPN_F18C_RSC.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_CPN_F18C_RSC.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_CPN_F18C_RSC.Location = New Point(102, 266)
        Button_SHOP_CPN_F18C_RSC.Name = "Button_SHOP_CPN_F18C_RSC"
        Button_SHOP_CPN_F18C_RSC.Size = New Size(16, 16)
        Button_SHOP_CPN_F18C_RSC.TabIndex = 1501
        Button_SHOP_CPN_F18C_RSC.TabStop = False
        Button_SHOP_CPN_F18C_RSC.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_CPN_F18C_RSC, "Module ED E-Shop Page")
        Button_SHOP_CPN_F18C_RSC.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F18C_RSC
        '
        MetroSetCheckBox_CPN_F18C_RSC.BackColor = Color.Transparent
        MetroSetCheckBox_CPN_F18C_RSC.BackgroundColor = Color.White
        MetroSetCheckBox_CPN_F18C_RSC.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetCheckBox_CPN_F18C_RSC.Checked = False
        MetroSetCheckBox_CPN_F18C_RSC.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetCheckBox_CPN_F18C_RSC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_CPN_F18C_RSC.Cursor = Cursors.Hand
        MetroSetCheckBox_CPN_F18C_RSC.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetCheckBox_CPN_F18C_RSC.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_CPN_F18C_RSC.IsDerivedStyle = True
        MetroSetCheckBox_CPN_F18C_RSC.Location = New Point(11, 266)
        MetroSetCheckBox_CPN_F18C_RSC.Name = "MetroSetCheckBox_CPN_F18C_RSC"
        MetroSetCheckBox_CPN_F18C_RSC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_CPN_F18C_RSC.Size = New Size(17, 16)
        MetroSetCheckBox_CPN_F18C_RSC.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_CPN_F18C_RSC.StyleManager = StyleManager1
        MetroSetCheckBox_CPN_F18C_RSC.TabIndex = 1497
        MetroSetCheckBox_CPN_F18C_RSC.TabStop = False
        MetroSetCheckBox_CPN_F18C_RSC.ThemeAuthor = "Narwin"
        MetroSetCheckBox_CPN_F18C_RSC.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_CPN_F18C_RSC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_FA18_RSC
        '
        Button_STEAM_FA18_RSC.BackColor = Color.White
        Button_STEAM_FA18_RSC.BackgroundImage = CType(resources.GetObject("Button_STEAM_FA18_RSC.BackgroundImage"), Image)
        Button_STEAM_FA18_RSC.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_FA18_RSC.Cursor = Cursors.Hand
        Button_STEAM_FA18_RSC.FlatAppearance.BorderSize = 0
        Button_STEAM_FA18_RSC.FlatStyle = FlatStyle.Flat
        Button_STEAM_FA18_RSC.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_FA18_RSC.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_FA18_RSC.Location = New Point(124, 266)
        Button_STEAM_FA18_RSC.Name = "Button_STEAM_FA18_RSC"
        Button_STEAM_FA18_RSC.Size = New Size(16, 16)
        Button_STEAM_FA18_RSC.TabIndex = 1646
        Button_STEAM_FA18_RSC.TabStop = False
        Button_STEAM_FA18_RSC.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_FA18_RSC, "Module Steam Shop Page")
        Button_STEAM_FA18_RSC.UseVisualStyleBackColor = False
        '
        'Button_CPN_F18C_RSC
        '
        Button_CPN_F18C_RSC.BackColor = SystemColors.Control
        Button_CPN_F18C_RSC.BackgroundImage = My.Resources.Resources.MODULE_CPN_F18C_RSC
        Button_CPN_F18C_RSC.BackgroundImageLayout = ImageLayout.None
        Button_CPN_F18C_RSC.Cursor = Cursors.Hand
        Button_CPN_F18C_RSC.FlatStyle = FlatStyle.Flat
        Button_CPN_F18C_RSC.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Button_CPN_F18C_RSC.ForeColor = Color.Black
        Button_CPN_F18C_RSC.ImageAlign = ContentAlignment.MiddleRight
        Button_CPN_F18C_RSC.Location = New Point(4, 4)
        Button_CPN_F18C_RSC.Name = "Button_CPN_F18C_RSC"
        Button_CPN_F18C_RSC.Size = New Size(190, 282)
        Button_CPN_F18C_RSC.TabIndex = 1729
        Button_CPN_F18C_RSC.TabStop = False
        Button_CPN_F18C_RSC.Tag = "MODULE"
        Button_CPN_F18C_RSC.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_CPN_F18C_RSC.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_CPN_F18C_RSC, "DCS: Rising Squall (F/A-18C) Campaign")
        Button_CPN_F18C_RSC.UseVisualStyleBackColor = False
        '
        'Panel_CPN_A10C_OPFR
        '
        Panel_CPN_A10C_OPFR.Controls.Add(Button_INSTALL_CPN_A10C_OPFR)
        Panel_CPN_A10C_OPFR.Controls.Add(Button_UNINSTALL_CPN_A10C_OPFR)
        Panel_CPN_A10C_OPFR.Controls.Add(Button_MANUAL_CPN_A10C_OPFR)
        Panel_CPN_A10C_OPFR.Controls.Add(Button_SHOP_CPN_A10C_OPFR)
        Panel_CPN_A10C_OPFR.Controls.Add(MetroSetCheckBox_CPN_A10C_OPFR)
        Panel_CPN_A10C_OPFR.Controls.Add(Button_STEAM_A10C_OPL)
        Panel_CPN_A10C_OPFR.Controls.Add(Button_CPN_A10C_OPFR)
        Panel_CPN_A10C_OPFR.Location = New Point(204, 2047)
        Panel_CPN_A10C_OPFR.Name = "Panel_CPN_A10C_OPFR"
        Panel_CPN_A10C_OPFR.Size = New Size(195, 286)
        Panel_CPN_A10C_OPFR.TabIndex = 1768
        Panel_CPN_A10C_OPFR.Tag = "DCS, A10C, GULF, GroundPounder, Digital"
        '
        'Button_INSTALL_CPN_A10C_OPFR
        '
        Button_INSTALL_CPN_A10C_OPFR.BackColor = Color.White
        Button_INSTALL_CPN_A10C_OPFR.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_A10C_OPFR.BackgroundImage"), Image)
        Button_INSTALL_CPN_A10C_OPFR.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_CPN_A10C_OPFR.Cursor = Cursors.Hand
        Button_INSTALL_CPN_A10C_OPFR.FlatAppearance.BorderSize = 0
        Button_INSTALL_CPN_A10C_OPFR.FlatStyle = FlatStyle.Flat
        Button_INSTALL_CPN_A10C_OPFR.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_CPN_A10C_OPFR.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_CPN_A10C_OPFR.Location = New Point(34, 266)
        Button_INSTALL_CPN_A10C_OPFR.Name = "Button_INSTALL_CPN_A10C_OPFR"
        Button_INSTALL_CPN_A10C_OPFR.Size = New Size(16, 16)
        Button_INSTALL_CPN_A10C_OPFR.TabIndex = 1504
        Button_INSTALL_CPN_A10C_OPFR.TabStop = False
        Button_INSTALL_CPN_A10C_OPFR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_CPN_A10C_OPFR, "Install Module")
        Button_INSTALL_CPN_A10C_OPFR.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_A10C_OPFR
        '
        Button_UNINSTALL_CPN_A10C_OPFR.BackColor = Color.White
        Button_UNINSTALL_CPN_A10C_OPFR.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_A10C_OPFR.BackgroundImage"), Image)
        Button_UNINSTALL_CPN_A10C_OPFR.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_CPN_A10C_OPFR.Cursor = Cursors.Hand
        Button_UNINSTALL_CPN_A10C_OPFR.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_CPN_A10C_OPFR.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_CPN_A10C_OPFR.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_CPN_A10C_OPFR.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_CPN_A10C_OPFR.Location = New Point(56, 266)
        Button_UNINSTALL_CPN_A10C_OPFR.Name = "Button_UNINSTALL_CPN_A10C_OPFR"
        Button_UNINSTALL_CPN_A10C_OPFR.Size = New Size(16, 16)
        Button_UNINSTALL_CPN_A10C_OPFR.TabIndex = 1505
        Button_UNINSTALL_CPN_A10C_OPFR.TabStop = False
        Button_UNINSTALL_CPN_A10C_OPFR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_CPN_A10C_OPFR, "Uninstall Module")
        Button_UNINSTALL_CPN_A10C_OPFR.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_A10C_OPFR
        '
        Button_MANUAL_CPN_A10C_OPFR.BackColor = Color.White
        Button_MANUAL_CPN_A10C_OPFR.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_A10C_OPFR.BackgroundImage"), Image)
        Button_MANUAL_CPN_A10C_OPFR.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_CPN_A10C_OPFR.Cursor = Cursors.Hand
        Button_MANUAL_CPN_A10C_OPFR.FlatAppearance.BorderSize = 0
        Button_MANUAL_CPN_A10C_OPFR.FlatStyle = FlatStyle.Flat
        Button_MANUAL_CPN_A10C_OPFR.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_CPN_A10C_OPFR.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_CPN_A10C_OPFR.Location = New Point(79, 266)
        Button_MANUAL_CPN_A10C_OPFR.Name = "Button_MANUAL_CPN_A10C_OPFR"
        Button_MANUAL_CPN_A10C_OPFR.Size = New Size(16, 16)
        Button_MANUAL_CPN_A10C_OPFR.TabIndex = 1506
        Button_MANUAL_CPN_A10C_OPFR.TabStop = False
        Button_MANUAL_CPN_A10C_OPFR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_CPN_A10C_OPFR, "Module Manuals")
        Button_MANUAL_CPN_A10C_OPFR.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_A10C_OPFR
        '
        Button_SHOP_CPN_A10C_OPFR.BackColor = Color.White
        Button_SHOP_CPN_A10C_OPFR.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_A10C_OPFR.BackgroundImage"), Image)
        Button_SHOP_CPN_A10C_OPFR.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_CPN_A10C_OPFR.Cursor = Cursors.Hand
        Button_SHOP_CPN_A10C_OPFR.FlatAppearance.BorderSize = 0
        Button_SHOP_CPN_A10C_OPFR.FlatStyle = FlatStyle.Flat
        Button_SHOP_CPN_A10C_OPFR.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_CPN_A10C_OPFR.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_CPN_A10C_OPFR.Location = New Point(102, 266)
        Button_SHOP_CPN_A10C_OPFR.Name = "Button_SHOP_CPN_A10C_OPFR"
        Button_SHOP_CPN_A10C_OPFR.Size = New Size(16, 16)
        Button_SHOP_CPN_A10C_OPFR.TabIndex = 1507
        Button_SHOP_CPN_A10C_OPFR.TabStop = False
        Button_SHOP_CPN_A10C_OPFR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_CPN_A10C_OPFR, "Module ED E-Shop Page")
        Button_SHOP_CPN_A10C_OPFR.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_A10C_OPFR
        '
        MetroSetCheckBox_CPN_A10C_OPFR.BackColor = Color.Transparent
        MetroSetCheckBox_CPN_A10C_OPFR.BackgroundColor = Color.White
        MetroSetCheckBox_CPN_A10C_OPFR.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetCheckBox_CPN_A10C_OPFR.Checked = False
        MetroSetCheckBox_CPN_A10C_OPFR.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetCheckBox_CPN_A10C_OPFR.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_CPN_A10C_OPFR.Cursor = Cursors.Hand
        MetroSetCheckBox_CPN_A10C_OPFR.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetCheckBox_CPN_A10C_OPFR.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_CPN_A10C_OPFR.IsDerivedStyle = True
        MetroSetCheckBox_CPN_A10C_OPFR.Location = New Point(11, 266)
        MetroSetCheckBox_CPN_A10C_OPFR.Name = "MetroSetCheckBox_CPN_A10C_OPFR"
        MetroSetCheckBox_CPN_A10C_OPFR.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_CPN_A10C_OPFR.Size = New Size(17, 16)
        MetroSetCheckBox_CPN_A10C_OPFR.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_CPN_A10C_OPFR.StyleManager = StyleManager1
        MetroSetCheckBox_CPN_A10C_OPFR.TabIndex = 1503
        MetroSetCheckBox_CPN_A10C_OPFR.TabStop = False
        MetroSetCheckBox_CPN_A10C_OPFR.ThemeAuthor = "Narwin"
        MetroSetCheckBox_CPN_A10C_OPFR.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_CPN_A10C_OPFR, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_A10C_OPL
        '
        Button_STEAM_A10C_OPL.BackColor = Color.White
        Button_STEAM_A10C_OPL.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10C_OPL.BackgroundImage"), Image)
        Button_STEAM_A10C_OPL.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_A10C_OPL.Cursor = Cursors.Hand
        Button_STEAM_A10C_OPL.FlatAppearance.BorderSize = 0
        Button_STEAM_A10C_OPL.FlatStyle = FlatStyle.Flat
        Button_STEAM_A10C_OPL.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_A10C_OPL.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_A10C_OPL.Location = New Point(124, 266)
        Button_STEAM_A10C_OPL.Name = "Button_STEAM_A10C_OPL"
        Button_STEAM_A10C_OPL.Size = New Size(16, 16)
        Button_STEAM_A10C_OPL.TabIndex = 1647
        Button_STEAM_A10C_OPL.TabStop = False
        Button_STEAM_A10C_OPL.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_A10C_OPL, "Module Steam Shop Page")
        Button_STEAM_A10C_OPL.UseVisualStyleBackColor = False
        '
        'Button_CPN_A10C_OPFR
        '
        Button_CPN_A10C_OPFR.BackColor = SystemColors.Control
        Button_CPN_A10C_OPFR.BackgroundImage = My.Resources.Resources.MODULE_CPN_A10C_PRF
        Button_CPN_A10C_OPFR.BackgroundImageLayout = ImageLayout.None
        Button_CPN_A10C_OPFR.Cursor = Cursors.Hand
        Button_CPN_A10C_OPFR.FlatStyle = FlatStyle.Flat
        Button_CPN_A10C_OPFR.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Button_CPN_A10C_OPFR.ForeColor = Color.Black
        Button_CPN_A10C_OPFR.ImageAlign = ContentAlignment.MiddleRight
        Button_CPN_A10C_OPFR.Location = New Point(4, 4)
        Button_CPN_A10C_OPFR.Name = "Button_CPN_A10C_OPFR"
        Button_CPN_A10C_OPFR.Size = New Size(190, 282)
        Button_CPN_A10C_OPFR.TabIndex = 1726
        Button_CPN_A10C_OPFR.TabStop = False
        Button_CPN_A10C_OPFR.Tag = "MODULE"
        Button_CPN_A10C_OPFR.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_CPN_A10C_OPFR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_CPN_A10C_OPFR, "DCS: Operation Persian Freedom (A-10C) Campaign")
        Button_CPN_A10C_OPFR.UseVisualStyleBackColor = False
        '
        'Panel_CPN_KA50_TP
        '
        Panel_CPN_KA50_TP.Controls.Add(Button_INSTALL_CPN_KA50_TPC)
        Panel_CPN_KA50_TP.Controls.Add(Button_UNINSTALL_CPN_KA50_TPC)
        Panel_CPN_KA50_TP.Controls.Add(Button_MANUAL_CPN_KA50_TPC)
        Panel_CPN_KA50_TP.Controls.Add(Button_SHOP_CPN_KA50_TPC)
        Panel_CPN_KA50_TP.Controls.Add(MetroSetCheckBox_CPN_KA50_TPC)
        Panel_CPN_KA50_TP.Controls.Add(Button_STEAM_KA50_TPC)
        Panel_CPN_KA50_TP.Controls.Add(Button_CPN_KA50_TPC)
        Panel_CPN_KA50_TP.Location = New Point(405, 2047)
        Panel_CPN_KA50_TP.Name = "Panel_CPN_KA50_TP"
        Panel_CPN_KA50_TP.Size = New Size(195, 286)
        Panel_CPN_KA50_TP.TabIndex = 1767
        Panel_CPN_KA50_TP.Tag = "DCS, KA50, GULF, Armen, Digital"
        '
        'Button_INSTALL_CPN_KA50_TPC
        '
        Button_INSTALL_CPN_KA50_TPC.BackColor = Color.White
        Button_INSTALL_CPN_KA50_TPC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_KA50_TPC.BackgroundImage"), Image)
        Button_INSTALL_CPN_KA50_TPC.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_CPN_KA50_TPC.Cursor = Cursors.Hand
        Button_INSTALL_CPN_KA50_TPC.FlatAppearance.BorderSize = 0
        Button_INSTALL_CPN_KA50_TPC.FlatStyle = FlatStyle.Flat
        Button_INSTALL_CPN_KA50_TPC.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_CPN_KA50_TPC.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_CPN_KA50_TPC.Location = New Point(34, 266)
        Button_INSTALL_CPN_KA50_TPC.Name = "Button_INSTALL_CPN_KA50_TPC"
        Button_INSTALL_CPN_KA50_TPC.Size = New Size(16, 16)
        Button_INSTALL_CPN_KA50_TPC.TabIndex = 1510
        Button_INSTALL_CPN_KA50_TPC.TabStop = False
        Button_INSTALL_CPN_KA50_TPC.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_CPN_KA50_TPC, "Install Module")
        Button_INSTALL_CPN_KA50_TPC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_KA50_TPC
        '
        Button_UNINSTALL_CPN_KA50_TPC.BackColor = Color.White
        Button_UNINSTALL_CPN_KA50_TPC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_KA50_TPC.BackgroundImage"), Image)
        Button_UNINSTALL_CPN_KA50_TPC.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_CPN_KA50_TPC.Cursor = Cursors.Hand
        Button_UNINSTALL_CPN_KA50_TPC.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_CPN_KA50_TPC.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_CPN_KA50_TPC.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_CPN_KA50_TPC.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_CPN_KA50_TPC.Location = New Point(56, 266)
        Button_UNINSTALL_CPN_KA50_TPC.Name = "Button_UNINSTALL_CPN_KA50_TPC"
        Button_UNINSTALL_CPN_KA50_TPC.Size = New Size(16, 16)
        Button_UNINSTALL_CPN_KA50_TPC.TabIndex = 1511
        Button_UNINSTALL_CPN_KA50_TPC.TabStop = False
        Button_UNINSTALL_CPN_KA50_TPC.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_CPN_KA50_TPC, "Uninstall Module")
        Button_UNINSTALL_CPN_KA50_TPC.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_KA50_TPC
        '
        Button_MANUAL_CPN_KA50_TPC.BackColor = Color.White
        Button_MANUAL_CPN_KA50_TPC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_KA50_TPC.BackgroundImage"), Image)
        Button_MANUAL_CPN_KA50_TPC.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_CPN_KA50_TPC.Cursor = Cursors.Hand
        Button_MANUAL_CPN_KA50_TPC.FlatAppearance.BorderSize = 0
        Button_MANUAL_CPN_KA50_TPC.FlatStyle = FlatStyle.Flat
        Button_MANUAL_CPN_KA50_TPC.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_CPN_KA50_TPC.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_CPN_KA50_TPC.Location = New Point(79, 266)
        Button_MANUAL_CPN_KA50_TPC.Name = "Button_MANUAL_CPN_KA50_TPC"
        Button_MANUAL_CPN_KA50_TPC.Size = New Size(16, 16)
        Button_MANUAL_CPN_KA50_TPC.TabIndex = 1512
        Button_MANUAL_CPN_KA50_TPC.TabStop = False
        Button_MANUAL_CPN_KA50_TPC.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_CPN_KA50_TPC, "Module Manuals")
        Button_MANUAL_CPN_KA50_TPC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_KA50_TPC
        '
        Button_SHOP_CPN_KA50_TPC.BackColor = Color.White
        Button_SHOP_CPN_KA50_TPC.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_KA50_TPC.BackgroundImage"), Image)
        Button_SHOP_CPN_KA50_TPC.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_CPN_KA50_TPC.Cursor = Cursors.Hand
        Button_SHOP_CPN_KA50_TPC.FlatAppearance.BorderSize = 0
        Button_SHOP_CPN_KA50_TPC.FlatStyle = FlatStyle.Flat
        Button_SHOP_CPN_KA50_TPC.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_CPN_KA50_TPC.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_CPN_KA50_TPC.Location = New Point(102, 266)
        Button_SHOP_CPN_KA50_TPC.Name = "Button_SHOP_CPN_KA50_TPC"
        Button_SHOP_CPN_KA50_TPC.Size = New Size(16, 16)
        Button_SHOP_CPN_KA50_TPC.TabIndex = 1513
        Button_SHOP_CPN_KA50_TPC.TabStop = False
        Button_SHOP_CPN_KA50_TPC.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_CPN_KA50_TPC, "Module ED E-Shop Page")
        Button_SHOP_CPN_KA50_TPC.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_KA50_TPC
        '
        MetroSetCheckBox_CPN_KA50_TPC.BackColor = Color.Transparent
        MetroSetCheckBox_CPN_KA50_TPC.BackgroundColor = Color.White
        MetroSetCheckBox_CPN_KA50_TPC.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetCheckBox_CPN_KA50_TPC.Checked = False
        MetroSetCheckBox_CPN_KA50_TPC.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetCheckBox_CPN_KA50_TPC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_CPN_KA50_TPC.Cursor = Cursors.Hand
        MetroSetCheckBox_CPN_KA50_TPC.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetCheckBox_CPN_KA50_TPC.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_CPN_KA50_TPC.IsDerivedStyle = True
        MetroSetCheckBox_CPN_KA50_TPC.Location = New Point(11, 266)
        MetroSetCheckBox_CPN_KA50_TPC.Name = "MetroSetCheckBox_CPN_KA50_TPC"
        MetroSetCheckBox_CPN_KA50_TPC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_CPN_KA50_TPC.Size = New Size(17, 16)
        MetroSetCheckBox_CPN_KA50_TPC.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_CPN_KA50_TPC.StyleManager = StyleManager1
    End Sub

End Class
