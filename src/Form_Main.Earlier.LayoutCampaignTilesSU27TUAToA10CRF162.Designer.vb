Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "DESIGNER - NON TOCCARE NULLA QUI!!!"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_F18_ROTPL)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_MIG21_CP)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_MIG21_BOK)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_A10C_IF)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_UH1H_PL)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_F18_OCN)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_MULTI_MAD)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_AV8B_OHF)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_A10C_OAS)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_F14_OSW)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_SPIT_BWBW)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_JF17_MAD)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_F18_RODF)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_F18_ROTPL2)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_AH64_MAD)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_F14_SAA)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_MOS_VFV)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_AV8B_TKC)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_F18_IRC)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_F18C_FS)
        FLOW_PANEL_CAMPAIGNS.Controls.Add(Panel_CPN_UH1H_TLS)
        FLOW_PANEL_CAMPAIGNS.Location = New Point(0, 0)
        FLOW_PANEL_CAMPAIGNS.Name = "FLOW_PANEL_CAMPAIGNS"
        FLOW_PANEL_CAMPAIGNS.Size = New Size(1211, 3510)
        FLOW_PANEL_CAMPAIGNS.TabIndex = 1802

        Panel_CPN_SU27_TUA.Controls.Add(Button_INSTALL_CPN_SU27_TUA)
        Panel_CPN_SU27_TUA.Controls.Add(Button_UNINSTALL_CPN_SU27_TUA)
        Panel_CPN_SU27_TUA.Controls.Add(Button_MANUAL_CPN_SU27_TUA)
        Panel_CPN_SU27_TUA.Controls.Add(Button_SHOP_CPN_SU27_TUA)
        Panel_CPN_SU27_TUA.Controls.Add(MetroSetCheckBox_CPN_SU27_TUA)
        Panel_CPN_SU27_TUA.Controls.Add(Button_STEAM_SU27_TUA)
        Panel_CPN_SU27_TUA.Controls.Add(Button_CPN_SU27_TUA)
        Panel_CPN_SU27_TUA.Location = New Point(3, 3)
        Panel_CPN_SU27_TUA.Name = "Panel_CPN_SU27_TUA"
        Panel_CPN_SU27_TUA.Size = New Size(195, 286)
        Panel_CPN_SU27_TUA.TabIndex = 1801
        Panel_CPN_SU27_TUA.Tag = "FC3, SU27, CAUCASUS, Eagle Dynamics, Digital"
        'Button_INSTALL_CPN_SU27_TUA
        Button_INSTALL_CPN_SU27_TUA.BackColor = Color.White
        Button_INSTALL_CPN_SU27_TUA.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_SU27_TUA.BackgroundImage"), Image)
        Button_INSTALL_CPN_SU27_TUA.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_CPN_SU27_TUA.Cursor = Cursors.Hand
        Button_INSTALL_CPN_SU27_TUA.FlatAppearance.BorderSize = 0
        Button_INSTALL_CPN_SU27_TUA.FlatStyle = FlatStyle.Flat
        Button_INSTALL_CPN_SU27_TUA.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_INSTALL_CPN_SU27_TUA.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_CPN_SU27_TUA.Location = New Point(34, 266)
        Button_INSTALL_CPN_SU27_TUA.Name = "Button_INSTALL_CPN_SU27_TUA"
        Button_INSTALL_CPN_SU27_TUA.Size = New Size(16, 16)
        Button_INSTALL_CPN_SU27_TUA.TabIndex = 1246
        Button_INSTALL_CPN_SU27_TUA.TabStop = False
        Button_INSTALL_CPN_SU27_TUA.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_CPN_SU27_TUA, "Install Module")
        Button_INSTALL_CPN_SU27_TUA.UseVisualStyleBackColor = False
        'Button_UNINSTALL_CPN_SU27_TUA
        Button_UNINSTALL_CPN_SU27_TUA.BackColor = Color.White
        Button_UNINSTALL_CPN_SU27_TUA.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_SU27_TUA.BackgroundImage"), Image)
        Button_UNINSTALL_CPN_SU27_TUA.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_CPN_SU27_TUA.Cursor = Cursors.Hand
        Button_UNINSTALL_CPN_SU27_TUA.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_CPN_SU27_TUA.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_CPN_SU27_TUA.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_UNINSTALL_CPN_SU27_TUA.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_CPN_SU27_TUA.Location = New Point(56, 266)
        Button_UNINSTALL_CPN_SU27_TUA.Name = "Button_UNINSTALL_CPN_SU27_TUA"
        Button_UNINSTALL_CPN_SU27_TUA.Size = New Size(16, 16)
        Button_UNINSTALL_CPN_SU27_TUA.TabIndex = 1247
        Button_UNINSTALL_CPN_SU27_TUA.TabStop = False
        Button_UNINSTALL_CPN_SU27_TUA.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_CPN_SU27_TUA, "Uninstall Module")
        Button_UNINSTALL_CPN_SU27_TUA.UseVisualStyleBackColor = False
        'Button_MANUAL_CPN_SU27_TUA
        Button_MANUAL_CPN_SU27_TUA.BackColor = Color.White
        Button_MANUAL_CPN_SU27_TUA.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_SU27_TUA.BackgroundImage"), Image)
        Button_MANUAL_CPN_SU27_TUA.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_CPN_SU27_TUA.Cursor = Cursors.Hand
        Button_MANUAL_CPN_SU27_TUA.FlatAppearance.BorderSize = 0
        Button_MANUAL_CPN_SU27_TUA.FlatStyle = FlatStyle.Flat
        Button_MANUAL_CPN_SU27_TUA.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_MANUAL_CPN_SU27_TUA.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_CPN_SU27_TUA.Location = New Point(79, 266)
        Button_MANUAL_CPN_SU27_TUA.Name = "Button_MANUAL_CPN_SU27_TUA"
        Button_MANUAL_CPN_SU27_TUA.Size = New Size(16, 16)
        Button_MANUAL_CPN_SU27_TUA.TabIndex = 1248
        Button_MANUAL_CPN_SU27_TUA.TabStop = False
        Button_MANUAL_CPN_SU27_TUA.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_CPN_SU27_TUA, "Module Manuals")
        Button_MANUAL_CPN_SU27_TUA.UseVisualStyleBackColor = False
        'Button_SHOP_CPN_SU27_TUA
        Button_SHOP_CPN_SU27_TUA.BackColor = Color.White
        Button_SHOP_CPN_SU27_TUA.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_SU27_TUA.BackgroundImage"), Image)
        Button_SHOP_CPN_SU27_TUA.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_CPN_SU27_TUA.Cursor = Cursors.Hand
        Button_SHOP_CPN_SU27_TUA.FlatAppearance.BorderSize = 0
        Button_SHOP_CPN_SU27_TUA.FlatStyle = FlatStyle.Flat
        Button_SHOP_CPN_SU27_TUA.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_SHOP_CPN_SU27_TUA.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_CPN_SU27_TUA.Location = New Point(102, 266)
        Button_SHOP_CPN_SU27_TUA.Name = "Button_SHOP_CPN_SU27_TUA"
        Button_SHOP_CPN_SU27_TUA.Size = New Size(16, 16)
        Button_SHOP_CPN_SU27_TUA.TabIndex = 1249
        Button_SHOP_CPN_SU27_TUA.TabStop = False
        Button_SHOP_CPN_SU27_TUA.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_CPN_SU27_TUA, "Module ED E-Shop Page")
        Button_SHOP_CPN_SU27_TUA.UseVisualStyleBackColor = False
        'MetroSetCheckBox_CPN_SU27_TUA
        MetroSetCheckBox_CPN_SU27_TUA.BackColor = Color.Transparent
        MetroSetCheckBox_CPN_SU27_TUA.BackgroundColor = Color.White
        MetroSetCheckBox_CPN_SU27_TUA.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetCheckBox_CPN_SU27_TUA.Checked = False
        MetroSetCheckBox_CPN_SU27_TUA.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetCheckBox_CPN_SU27_TUA.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_CPN_SU27_TUA.Cursor = Cursors.Hand
        MetroSetCheckBox_CPN_SU27_TUA.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetCheckBox_CPN_SU27_TUA.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_CPN_SU27_TUA.IsDerivedStyle = True
        MetroSetCheckBox_CPN_SU27_TUA.Location = New Point(11, 266)
        MetroSetCheckBox_CPN_SU27_TUA.Name = "MetroSetCheckBox_CPN_SU27_TUA"
        MetroSetCheckBox_CPN_SU27_TUA.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_CPN_SU27_TUA.Size = New Size(17, 16)
        MetroSetCheckBox_CPN_SU27_TUA.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_CPN_SU27_TUA.StyleManager = StyleManager1
        MetroSetCheckBox_CPN_SU27_TUA.TabIndex = 1245
        MetroSetCheckBox_CPN_SU27_TUA.TabStop = False
        MetroSetCheckBox_CPN_SU27_TUA.ThemeAuthor = "Narwin"
        MetroSetCheckBox_CPN_SU27_TUA.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_CPN_SU27_TUA, "Select Module for Multiple Modules Install / Uninstall")
        'Button_STEAM_SU27_TUA
        Button_STEAM_SU27_TUA.BackColor = Color.White
        Button_STEAM_SU27_TUA.BackgroundImage = CType(resources.GetObject("Button_STEAM_SU27_TUA.BackgroundImage"), Image)
        Button_STEAM_SU27_TUA.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_SU27_TUA.Cursor = Cursors.Hand
        Button_STEAM_SU27_TUA.FlatAppearance.BorderSize = 0
        Button_STEAM_SU27_TUA.FlatStyle = FlatStyle.Flat
        Button_STEAM_SU27_TUA.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_STEAM_SU27_TUA.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_SU27_TUA.Location = New Point(124, 266)
        Button_STEAM_SU27_TUA.Name = "Button_STEAM_SU27_TUA"
        Button_STEAM_SU27_TUA.Size = New Size(16, 16)
        Button_STEAM_SU27_TUA.TabIndex = 1604
        Button_STEAM_SU27_TUA.TabStop = False
        Button_STEAM_SU27_TUA.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_SU27_TUA, "Module Steam Shop Page")
        Button_STEAM_SU27_TUA.UseVisualStyleBackColor = False
        'Button_CPN_SU27_TUA
        Button_CPN_SU27_TUA.BackColor = SystemColors.Control
        Button_CPN_SU27_TUA.BackgroundImage = My.Resources.Resources.MODULE_CPN_SU27_TUA
        Button_CPN_SU27_TUA.BackgroundImageLayout = ImageLayout.None
        Button_CPN_SU27_TUA.Cursor = Cursors.Hand
        Button_CPN_SU27_TUA.FlatStyle = FlatStyle.Flat
        Button_CPN_SU27_TUA.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button_CPN_SU27_TUA.ForeColor = Color.Black
        Button_CPN_SU27_TUA.ImageAlign = ContentAlignment.MiddleRight
        Button_CPN_SU27_TUA.Location = New Point(4, 4)
        Button_CPN_SU27_TUA.Name = "Button_CPN_SU27_TUA"
        Button_CPN_SU27_TUA.Size = New Size(190, 282)
        Button_CPN_SU27_TUA.TabIndex = 1690
        Button_CPN_SU27_TUA.TabStop = False
        Button_CPN_SU27_TUA.Tag = "MODULE"
        Button_CPN_SU27_TUA.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_CPN_SU27_TUA.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_CPN_SU27_TUA, "DCS: The Ultimate Argument (SU-27) Campaign")
        Button_CPN_SU27_TUA.UseVisualStyleBackColor = False
        'Panel_CPN_KA50_TR
        Panel_CPN_KA50_TR.Controls.Add(Button_INSTALL_CPN_KA50_TR)
        Panel_CPN_KA50_TR.Controls.Add(Button_UNINSTALL_CPN_KA50_TR)
        Panel_CPN_KA50_TR.Controls.Add(Button_MANUAL_CPN_KA50_TR)
        Panel_CPN_KA50_TR.Controls.Add(Button_SHOP_CPN_KA50_TR)
        Panel_CPN_KA50_TR.Controls.Add(MetroSetCheckBox_CPN_KA50_TR)
        Panel_CPN_KA50_TR.Controls.Add(Button_STEAM_KA50_TRC)
        Panel_CPN_KA50_TR.Controls.Add(Button_CPN_KA50_TRC)
        Panel_CPN_KA50_TR.Location = New Point(204, 3)
        Panel_CPN_KA50_TR.Name = "Panel_CPN_KA50_TR"
        Panel_CPN_KA50_TR.Size = New Size(195, 286)
        Panel_CPN_KA50_TR.TabIndex = 1800
        Panel_CPN_KA50_TR.Tag = "DCS, KA50, CAUCASUS, Eagle Dynamics, Digital"
        'Button_INSTALL_CPN_KA50_TR
        Button_INSTALL_CPN_KA50_TR.BackColor = Color.White
        Button_INSTALL_CPN_KA50_TR.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_KA50_TR.BackgroundImage"), Image)
        Button_INSTALL_CPN_KA50_TR.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_CPN_KA50_TR.Cursor = Cursors.Hand
        Button_INSTALL_CPN_KA50_TR.FlatAppearance.BorderSize = 0
        Button_INSTALL_CPN_KA50_TR.FlatStyle = FlatStyle.Flat
        Button_INSTALL_CPN_KA50_TR.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_INSTALL_CPN_KA50_TR.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_CPN_KA50_TR.Location = New Point(34, 266)
        Button_INSTALL_CPN_KA50_TR.Name = "Button_INSTALL_CPN_KA50_TR"
        Button_INSTALL_CPN_KA50_TR.Size = New Size(16, 16)
        Button_INSTALL_CPN_KA50_TR.TabIndex = 1252
        Button_INSTALL_CPN_KA50_TR.TabStop = False
        Button_INSTALL_CPN_KA50_TR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_CPN_KA50_TR, "Install Module")
        Button_INSTALL_CPN_KA50_TR.UseVisualStyleBackColor = False
        'Button_UNINSTALL_CPN_KA50_TR
        Button_UNINSTALL_CPN_KA50_TR.BackColor = Color.White
        Button_UNINSTALL_CPN_KA50_TR.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_KA50_TR.BackgroundImage"), Image)
        Button_UNINSTALL_CPN_KA50_TR.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_CPN_KA50_TR.Cursor = Cursors.Hand
        Button_UNINSTALL_CPN_KA50_TR.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_CPN_KA50_TR.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_CPN_KA50_TR.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_UNINSTALL_CPN_KA50_TR.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_CPN_KA50_TR.Location = New Point(56, 266)
        Button_UNINSTALL_CPN_KA50_TR.Name = "Button_UNINSTALL_CPN_KA50_TR"
        Button_UNINSTALL_CPN_KA50_TR.Size = New Size(16, 16)
        Button_UNINSTALL_CPN_KA50_TR.TabIndex = 1253
        Button_UNINSTALL_CPN_KA50_TR.TabStop = False
        Button_UNINSTALL_CPN_KA50_TR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_CPN_KA50_TR, "Uninstall Module")
        Button_UNINSTALL_CPN_KA50_TR.UseVisualStyleBackColor = False
        'Button_MANUAL_CPN_KA50_TR
        Button_MANUAL_CPN_KA50_TR.BackColor = Color.White
        Button_MANUAL_CPN_KA50_TR.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_KA50_TR.BackgroundImage"), Image)
        Button_MANUAL_CPN_KA50_TR.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_CPN_KA50_TR.Cursor = Cursors.Hand
        Button_MANUAL_CPN_KA50_TR.FlatAppearance.BorderSize = 0
        Button_MANUAL_CPN_KA50_TR.FlatStyle = FlatStyle.Flat
        Button_MANUAL_CPN_KA50_TR.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_MANUAL_CPN_KA50_TR.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_CPN_KA50_TR.Location = New Point(79, 266)
        Button_MANUAL_CPN_KA50_TR.Name = "Button_MANUAL_CPN_KA50_TR"
        Button_MANUAL_CPN_KA50_TR.Size = New Size(16, 16)
        Button_MANUAL_CPN_KA50_TR.TabIndex = 1254
        Button_MANUAL_CPN_KA50_TR.TabStop = False
        Button_MANUAL_CPN_KA50_TR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_CPN_KA50_TR, "Module Manuals")
        Button_MANUAL_CPN_KA50_TR.UseVisualStyleBackColor = False
        'Button_SHOP_CPN_KA50_TR
        Button_SHOP_CPN_KA50_TR.BackColor = Color.White
        Button_SHOP_CPN_KA50_TR.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_KA50_TR.BackgroundImage"), Image)
        Button_SHOP_CPN_KA50_TR.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_CPN_KA50_TR.Cursor = Cursors.Hand
        Button_SHOP_CPN_KA50_TR.FlatAppearance.BorderSize = 0
        Button_SHOP_CPN_KA50_TR.FlatStyle = FlatStyle.Flat
        Button_SHOP_CPN_KA50_TR.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_SHOP_CPN_KA50_TR.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_CPN_KA50_TR.Location = New Point(102, 266)
        Button_SHOP_CPN_KA50_TR.Name = "Button_SHOP_CPN_KA50_TR"
        Button_SHOP_CPN_KA50_TR.Size = New Size(16, 16)
        Button_SHOP_CPN_KA50_TR.TabIndex = 1255
        Button_SHOP_CPN_KA50_TR.TabStop = False
        Button_SHOP_CPN_KA50_TR.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_CPN_KA50_TR, "Module ED E-Shop Page")
        Button_SHOP_CPN_KA50_TR.UseVisualStyleBackColor = False
        'MetroSetCheckBox_CPN_KA50_TR
        MetroSetCheckBox_CPN_KA50_TR.BackColor = Color.Transparent
        MetroSetCheckBox_CPN_KA50_TR.BackgroundColor = Color.White
        MetroSetCheckBox_CPN_KA50_TR.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetCheckBox_CPN_KA50_TR.Checked = False
        MetroSetCheckBox_CPN_KA50_TR.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetCheckBox_CPN_KA50_TR.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_CPN_KA50_TR.Cursor = Cursors.Hand
        MetroSetCheckBox_CPN_KA50_TR.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetCheckBox_CPN_KA50_TR.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_CPN_KA50_TR.IsDerivedStyle = True
        MetroSetCheckBox_CPN_KA50_TR.Location = New Point(11, 266)
        MetroSetCheckBox_CPN_KA50_TR.Name = "MetroSetCheckBox_CPN_KA50_TR"
        MetroSetCheckBox_CPN_KA50_TR.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_CPN_KA50_TR.Size = New Size(17, 16)
        MetroSetCheckBox_CPN_KA50_TR.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_CPN_KA50_TR.StyleManager = StyleManager1
        MetroSetCheckBox_CPN_KA50_TR.TabIndex = 1251
        MetroSetCheckBox_CPN_KA50_TR.TabStop = False
        MetroSetCheckBox_CPN_KA50_TR.ThemeAuthor = "Narwin"
        MetroSetCheckBox_CPN_KA50_TR.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_CPN_KA50_TR, "Select Module for Multiple Modules Install / Uninstall")
        'Button_STEAM_KA50_TRC
        Button_STEAM_KA50_TRC.BackColor = Color.White
        Button_STEAM_KA50_TRC.BackgroundImage = CType(resources.GetObject("Button_STEAM_KA50_TRC.BackgroundImage"), Image)
        Button_STEAM_KA50_TRC.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_KA50_TRC.Cursor = Cursors.Hand
        Button_STEAM_KA50_TRC.FlatAppearance.BorderSize = 0
        Button_STEAM_KA50_TRC.FlatStyle = FlatStyle.Flat
        Button_STEAM_KA50_TRC.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_STEAM_KA50_TRC.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_KA50_TRC.Location = New Point(124, 266)
        Button_STEAM_KA50_TRC.Name = "Button_STEAM_KA50_TRC"
        Button_STEAM_KA50_TRC.Size = New Size(16, 16)
        Button_STEAM_KA50_TRC.TabIndex = 1605
        Button_STEAM_KA50_TRC.TabStop = False
        Button_STEAM_KA50_TRC.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_KA50_TRC, "Module Steam Shop Page")
        Button_STEAM_KA50_TRC.UseVisualStyleBackColor = False
        'Button_CPN_KA50_TRC
        Button_CPN_KA50_TRC.BackColor = SystemColors.Control
        Button_CPN_KA50_TRC.BackgroundImage = My.Resources.Resources.MODULE_CPN_KA50_TR
        Button_CPN_KA50_TRC.BackgroundImageLayout = ImageLayout.None
        Button_CPN_KA50_TRC.Cursor = Cursors.Hand
        Button_CPN_KA50_TRC.FlatStyle = FlatStyle.Flat
        Button_CPN_KA50_TRC.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button_CPN_KA50_TRC.ForeColor = Color.Black
        Button_CPN_KA50_TRC.ImageAlign = ContentAlignment.MiddleRight
        Button_CPN_KA50_TRC.Location = New Point(4, 4)
        Button_CPN_KA50_TRC.Name = "Button_CPN_KA50_TRC"
        Button_CPN_KA50_TRC.Size = New Size(190, 282)
        Button_CPN_KA50_TRC.TabIndex = 1691
        Button_CPN_KA50_TRC.TabStop = False
        Button_CPN_KA50_TRC.Tag = "MODULE"
        Button_CPN_KA50_TRC.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_CPN_KA50_TRC.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_CPN_KA50_TRC, "DCS: The Republic (KA-50) Campaign")
        Button_CPN_KA50_TRC.UseVisualStyleBackColor = False
        'Panel_CPN_A10C_TEW
        Panel_CPN_A10C_TEW.Controls.Add(Button_INSTALL_CPN_A10C_TEW)
        Panel_CPN_A10C_TEW.Controls.Add(Button_UNINSTALL_CPN_A10C_TEW)
        Panel_CPN_A10C_TEW.Controls.Add(Button_MANUAL_CPN_A10C_TEW)
        Panel_CPN_A10C_TEW.Controls.Add(Button_SHOP_CPN_A10C_TEW)
        Panel_CPN_A10C_TEW.Controls.Add(MetroSetCheckBox_CPN_A10C_TEW)
        Panel_CPN_A10C_TEW.Controls.Add(Button_STEAM_A10C_TEW)
        Panel_CPN_A10C_TEW.Controls.Add(Button_CPN_A10C_TEW)
        Panel_CPN_A10C_TEW.Location = New Point(405, 3)
        Panel_CPN_A10C_TEW.Name = "Panel_CPN_A10C_TEW"
        Panel_CPN_A10C_TEW.Size = New Size(195, 286)
        Panel_CPN_A10C_TEW.TabIndex = 1799
        Panel_CPN_A10C_TEW.Tag = "DCS, A10C, CAUCASUS, BalticDragon, Digital"
        'Button_INSTALL_CPN_A10C_TEW
        Button_INSTALL_CPN_A10C_TEW.BackColor = Color.White
        Button_INSTALL_CPN_A10C_TEW.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_A10C_TEW.BackgroundImage"), Image)
        Button_INSTALL_CPN_A10C_TEW.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_CPN_A10C_TEW.Cursor = Cursors.Hand
        Button_INSTALL_CPN_A10C_TEW.FlatAppearance.BorderSize = 0
        Button_INSTALL_CPN_A10C_TEW.FlatStyle = FlatStyle.Flat
        Button_INSTALL_CPN_A10C_TEW.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_INSTALL_CPN_A10C_TEW.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_CPN_A10C_TEW.Location = New Point(34, 266)
        Button_INSTALL_CPN_A10C_TEW.Name = "Button_INSTALL_CPN_A10C_TEW"
        Button_INSTALL_CPN_A10C_TEW.Size = New Size(16, 16)
        Button_INSTALL_CPN_A10C_TEW.TabIndex = 1258
        Button_INSTALL_CPN_A10C_TEW.TabStop = False
        Button_INSTALL_CPN_A10C_TEW.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_CPN_A10C_TEW, "Install Module")
        Button_INSTALL_CPN_A10C_TEW.UseVisualStyleBackColor = False
        'Button_UNINSTALL_CPN_A10C_TEW
        Button_UNINSTALL_CPN_A10C_TEW.BackColor = Color.White
        Button_UNINSTALL_CPN_A10C_TEW.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_A10C_TEW.BackgroundImage"), Image)
        Button_UNINSTALL_CPN_A10C_TEW.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_CPN_A10C_TEW.Cursor = Cursors.Hand
        Button_UNINSTALL_CPN_A10C_TEW.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_CPN_A10C_TEW.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_CPN_A10C_TEW.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_UNINSTALL_CPN_A10C_TEW.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_CPN_A10C_TEW.Location = New Point(56, 266)
        Button_UNINSTALL_CPN_A10C_TEW.Name = "Button_UNINSTALL_CPN_A10C_TEW"
        Button_UNINSTALL_CPN_A10C_TEW.Size = New Size(16, 16)
        Button_UNINSTALL_CPN_A10C_TEW.TabIndex = 1259
        Button_UNINSTALL_CPN_A10C_TEW.TabStop = False
        Button_UNINSTALL_CPN_A10C_TEW.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_CPN_A10C_TEW, "Uninstall Module")
        Button_UNINSTALL_CPN_A10C_TEW.UseVisualStyleBackColor = False
        'Button_MANUAL_CPN_A10C_TEW
        Button_MANUAL_CPN_A10C_TEW.BackColor = Color.White
        Button_MANUAL_CPN_A10C_TEW.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_A10C_TEW.BackgroundImage"), Image)
        Button_MANUAL_CPN_A10C_TEW.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_CPN_A10C_TEW.Cursor = Cursors.Hand
        Button_MANUAL_CPN_A10C_TEW.FlatAppearance.BorderSize = 0
        Button_MANUAL_CPN_A10C_TEW.FlatStyle = FlatStyle.Flat
        Button_MANUAL_CPN_A10C_TEW.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_MANUAL_CPN_A10C_TEW.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_CPN_A10C_TEW.Location = New Point(79, 266)
        Button_MANUAL_CPN_A10C_TEW.Name = "Button_MANUAL_CPN_A10C_TEW"
        Button_MANUAL_CPN_A10C_TEW.Size = New Size(16, 16)
        Button_MANUAL_CPN_A10C_TEW.TabIndex = 1260
        Button_MANUAL_CPN_A10C_TEW.TabStop = False
        Button_MANUAL_CPN_A10C_TEW.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_CPN_A10C_TEW, "Module Manuals")
        Button_MANUAL_CPN_A10C_TEW.UseVisualStyleBackColor = False
        'Button_SHOP_CPN_A10C_TEW
        Button_SHOP_CPN_A10C_TEW.BackColor = Color.White
        Button_SHOP_CPN_A10C_TEW.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_A10C_TEW.BackgroundImage"), Image)
        Button_SHOP_CPN_A10C_TEW.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_CPN_A10C_TEW.Cursor = Cursors.Hand
        Button_SHOP_CPN_A10C_TEW.FlatAppearance.BorderSize = 0
        Button_SHOP_CPN_A10C_TEW.FlatStyle = FlatStyle.Flat
        Button_SHOP_CPN_A10C_TEW.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_SHOP_CPN_A10C_TEW.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_CPN_A10C_TEW.Location = New Point(102, 266)
        Button_SHOP_CPN_A10C_TEW.Name = "Button_SHOP_CPN_A10C_TEW"
        Button_SHOP_CPN_A10C_TEW.Size = New Size(16, 16)
        Button_SHOP_CPN_A10C_TEW.TabIndex = 1261
        Button_SHOP_CPN_A10C_TEW.TabStop = False
        Button_SHOP_CPN_A10C_TEW.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_CPN_A10C_TEW, "Module ED E-Shop Page")
        Button_SHOP_CPN_A10C_TEW.UseVisualStyleBackColor = False
        'MetroSetCheckBox_CPN_A10C_TEW
        MetroSetCheckBox_CPN_A10C_TEW.BackColor = Color.Transparent
        MetroSetCheckBox_CPN_A10C_TEW.BackgroundColor = Color.White
        MetroSetCheckBox_CPN_A10C_TEW.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetCheckBox_CPN_A10C_TEW.Checked = False
        MetroSetCheckBox_CPN_A10C_TEW.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetCheckBox_CPN_A10C_TEW.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_CPN_A10C_TEW.Cursor = Cursors.Hand
        MetroSetCheckBox_CPN_A10C_TEW.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetCheckBox_CPN_A10C_TEW.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_CPN_A10C_TEW.IsDerivedStyle = True
        MetroSetCheckBox_CPN_A10C_TEW.Location = New Point(11, 266)
        MetroSetCheckBox_CPN_A10C_TEW.Name = "MetroSetCheckBox_CPN_A10C_TEW"
        MetroSetCheckBox_CPN_A10C_TEW.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_CPN_A10C_TEW.Size = New Size(17, 16)
        MetroSetCheckBox_CPN_A10C_TEW.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_CPN_A10C_TEW.StyleManager = StyleManager1
        MetroSetCheckBox_CPN_A10C_TEW.TabIndex = 1257
        MetroSetCheckBox_CPN_A10C_TEW.TabStop = False
        MetroSetCheckBox_CPN_A10C_TEW.ThemeAuthor = "Narwin"
        MetroSetCheckBox_CPN_A10C_TEW.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_CPN_A10C_TEW, "Select Module for Multiple Modules Install / Uninstall")
        'Button_STEAM_A10C_TEW
        Button_STEAM_A10C_TEW.BackColor = Color.White
        Button_STEAM_A10C_TEW.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10C_TEW.BackgroundImage"), Image)
        Button_STEAM_A10C_TEW.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_A10C_TEW.Cursor = Cursors.Hand
        Button_STEAM_A10C_TEW.FlatAppearance.BorderSize = 0
        Button_STEAM_A10C_TEW.FlatStyle = FlatStyle.Flat
        Button_STEAM_A10C_TEW.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_STEAM_A10C_TEW.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_A10C_TEW.Location = New Point(124, 266)
        Button_STEAM_A10C_TEW.Name = "Button_STEAM_A10C_TEW"
        Button_STEAM_A10C_TEW.Size = New Size(16, 16)
        Button_STEAM_A10C_TEW.TabIndex = 1606
        Button_STEAM_A10C_TEW.TabStop = False
        Button_STEAM_A10C_TEW.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_A10C_TEW, "Module Steam Shop Page")
        Button_STEAM_A10C_TEW.UseVisualStyleBackColor = False
        'Button_CPN_A10C_TEW
        Button_CPN_A10C_TEW.BackColor = SystemColors.Control
        Button_CPN_A10C_TEW.BackgroundImage = My.Resources.Resources.MODULE_CPN_A10C_TEW
        Button_CPN_A10C_TEW.BackgroundImageLayout = ImageLayout.None
        Button_CPN_A10C_TEW.Cursor = Cursors.Hand
        Button_CPN_A10C_TEW.FlatStyle = FlatStyle.Flat
        Button_CPN_A10C_TEW.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button_CPN_A10C_TEW.ForeColor = Color.Black
        Button_CPN_A10C_TEW.ImageAlign = ContentAlignment.MiddleRight
        Button_CPN_A10C_TEW.Location = New Point(4, 4)
        Button_CPN_A10C_TEW.Name = "Button_CPN_A10C_TEW"
        Button_CPN_A10C_TEW.Size = New Size(190, 282)
        Button_CPN_A10C_TEW.TabIndex = 1692
        Button_CPN_A10C_TEW.TabStop = False
        Button_CPN_A10C_TEW.Tag = "MODULE"
        Button_CPN_A10C_TEW.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_CPN_A10C_TEW.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_CPN_A10C_TEW, "DCS: The Enemy Within (A-10C) Campaign")
        Button_CPN_A10C_TEW.UseVisualStyleBackColor = False
        'Panel_CPN_F15C_RF162
        Panel_CPN_F15C_RF162.Controls.Add(Button_INSTALL_CPN_F15C_RF162)
        Panel_CPN_F15C_RF162.Controls.Add(Button_UNINSTALL_CPN_F15C_RF162)
        Panel_CPN_F15C_RF162.Controls.Add(Button_MANUAL_CPN_F15C_RF162)
        Panel_CPN_F15C_RF162.Controls.Add(Button_SHOP_CPN_F15C_RF162)
        Panel_CPN_F15C_RF162.Controls.Add(MetroSetCheckBox_CPN_F15C_RF162)
        Panel_CPN_F15C_RF162.Controls.Add(Button_STEAM_F15C_RF162)
        Panel_CPN_F15C_RF162.Controls.Add(Button_CPN_F15C_RF162)
        Panel_CPN_F15C_RF162.Location = New Point(606, 3)
        Panel_CPN_F15C_RF162.Name = "Panel_CPN_F15C_RF162"
        Panel_CPN_F15C_RF162.Size = New Size(195, 286)
        Panel_CPN_F15C_RF162.TabIndex = 1798
        Panel_CPN_F15C_RF162.Tag = "FC3, F15C, NTTR, Eagle Dynamics, Digital"
        'Button_INSTALL_CPN_F15C_RF162
        Button_INSTALL_CPN_F15C_RF162.BackColor = Color.White
        Button_INSTALL_CPN_F15C_RF162.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F15C_RF162.BackgroundImage"), Image)
        Button_INSTALL_CPN_F15C_RF162.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_CPN_F15C_RF162.Cursor = Cursors.Hand
        Button_INSTALL_CPN_F15C_RF162.FlatAppearance.BorderSize = 0
        Button_INSTALL_CPN_F15C_RF162.FlatStyle = FlatStyle.Flat
        Button_INSTALL_CPN_F15C_RF162.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_INSTALL_CPN_F15C_RF162.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_CPN_F15C_RF162.Location = New Point(34, 266)
        Button_INSTALL_CPN_F15C_RF162.Name = "Button_INSTALL_CPN_F15C_RF162"
        Button_INSTALL_CPN_F15C_RF162.Size = New Size(16, 16)
        Button_INSTALL_CPN_F15C_RF162.TabIndex = 1264
        Button_INSTALL_CPN_F15C_RF162.TabStop = False
        Button_INSTALL_CPN_F15C_RF162.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_CPN_F15C_RF162, "Install Module")
        Button_INSTALL_CPN_F15C_RF162.UseVisualStyleBackColor = False
        'Button_UNINSTALL_CPN_F15C_RF162
        Button_UNINSTALL_CPN_F15C_RF162.BackColor = Color.White
        Button_UNINSTALL_CPN_F15C_RF162.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F15C_RF162.BackgroundImage"), Image)
        Button_UNINSTALL_CPN_F15C_RF162.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_CPN_F15C_RF162.Cursor = Cursors.Hand
        Button_UNINSTALL_CPN_F15C_RF162.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_CPN_F15C_RF162.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_CPN_F15C_RF162.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_UNINSTALL_CPN_F15C_RF162.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_CPN_F15C_RF162.Location = New Point(56, 266)
        Button_UNINSTALL_CPN_F15C_RF162.Name = "Button_UNINSTALL_CPN_F15C_RF162"
        Button_UNINSTALL_CPN_F15C_RF162.Size = New Size(16, 16)
        Button_UNINSTALL_CPN_F15C_RF162.TabIndex = 1265
        Button_UNINSTALL_CPN_F15C_RF162.TabStop = False
        Button_UNINSTALL_CPN_F15C_RF162.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_CPN_F15C_RF162, "Uninstall Module")
        Button_UNINSTALL_CPN_F15C_RF162.UseVisualStyleBackColor = False
        'Button_MANUAL_CPN_F15C_RF162
        Button_MANUAL_CPN_F15C_RF162.BackColor = Color.White
        Button_MANUAL_CPN_F15C_RF162.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F15C_RF162.BackgroundImage"), Image)
        Button_MANUAL_CPN_F15C_RF162.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_CPN_F15C_RF162.Cursor = Cursors.Hand
        Button_MANUAL_CPN_F15C_RF162.FlatAppearance.BorderSize = 0
        Button_MANUAL_CPN_F15C_RF162.FlatStyle = FlatStyle.Flat
        Button_MANUAL_CPN_F15C_RF162.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_MANUAL_CPN_F15C_RF162.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_CPN_F15C_RF162.Location = New Point(79, 266)
        Button_MANUAL_CPN_F15C_RF162.Name = "Button_MANUAL_CPN_F15C_RF162"
        Button_MANUAL_CPN_F15C_RF162.Size = New Size(16, 16)
        Button_MANUAL_CPN_F15C_RF162.TabIndex = 1266
        Button_MANUAL_CPN_F15C_RF162.TabStop = False
        Button_MANUAL_CPN_F15C_RF162.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_CPN_F15C_RF162, "Module Manuals")
        Button_MANUAL_CPN_F15C_RF162.UseVisualStyleBackColor = False
        'Button_SHOP_CPN_F15C_RF162
        Button_SHOP_CPN_F15C_RF162.BackColor = Color.White
        Button_SHOP_CPN_F15C_RF162.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F15C_RF162.BackgroundImage"), Image)
        Button_SHOP_CPN_F15C_RF162.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_CPN_F15C_RF162.Cursor = Cursors.Hand
        Button_SHOP_CPN_F15C_RF162.FlatAppearance.BorderSize = 0
        Button_SHOP_CPN_F15C_RF162.FlatStyle = FlatStyle.Flat
        Button_SHOP_CPN_F15C_RF162.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_SHOP_CPN_F15C_RF162.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_CPN_F15C_RF162.Location = New Point(102, 266)
        Button_SHOP_CPN_F15C_RF162.Name = "Button_SHOP_CPN_F15C_RF162"
        Button_SHOP_CPN_F15C_RF162.Size = New Size(16, 16)
        Button_SHOP_CPN_F15C_RF162.TabIndex = 1267
        Button_SHOP_CPN_F15C_RF162.TabStop = False
        Button_SHOP_CPN_F15C_RF162.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_CPN_F15C_RF162, "Module ED E-Shop Page")
        Button_SHOP_CPN_F15C_RF162.UseVisualStyleBackColor = False
        'MetroSetCheckBox_CPN_F15C_RF162
        MetroSetCheckBox_CPN_F15C_RF162.BackColor = Color.Transparent
        MetroSetCheckBox_CPN_F15C_RF162.BackgroundColor = Color.White
        MetroSetCheckBox_CPN_F15C_RF162.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetCheckBox_CPN_F15C_RF162.Checked = False
        MetroSetCheckBox_CPN_F15C_RF162.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetCheckBox_CPN_F15C_RF162.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_CPN_F15C_RF162.Cursor = Cursors.Hand
        MetroSetCheckBox_CPN_F15C_RF162.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetCheckBox_CPN_F15C_RF162.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_CPN_F15C_RF162.IsDerivedStyle = True
        MetroSetCheckBox_CPN_F15C_RF162.Location = New Point(11, 266)
        MetroSetCheckBox_CPN_F15C_RF162.Name = "MetroSetCheckBox_CPN_F15C_RF162"
        MetroSetCheckBox_CPN_F15C_RF162.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_CPN_F15C_RF162.Size = New Size(17, 16)
        MetroSetCheckBox_CPN_F15C_RF162.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_CPN_F15C_RF162.StyleManager = StyleManager1
        MetroSetCheckBox_CPN_F15C_RF162.TabIndex = 1263
        MetroSetCheckBox_CPN_F15C_RF162.TabStop = False
        MetroSetCheckBox_CPN_F15C_RF162.ThemeAuthor = "Narwin"
        MetroSetCheckBox_CPN_F15C_RF162.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_CPN_F15C_RF162, "Select Module for Multiple Modules Install / Uninstall")
        'Button_STEAM_F15C_RF162
        Button_STEAM_F15C_RF162.BackColor = Color.White
        Button_STEAM_F15C_RF162.BackgroundImage = CType(resources.GetObject("Button_STEAM_F15C_RF162.BackgroundImage"), Image)
        Button_STEAM_F15C_RF162.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_F15C_RF162.Cursor = Cursors.Hand
        Button_STEAM_F15C_RF162.FlatAppearance.BorderSize = 0
        Button_STEAM_F15C_RF162.FlatStyle = FlatStyle.Flat
        Button_STEAM_F15C_RF162.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_STEAM_F15C_RF162.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_F15C_RF162.Location = New Point(124, 266)
        Button_STEAM_F15C_RF162.Name = "Button_STEAM_F15C_RF162"
        Button_STEAM_F15C_RF162.Size = New Size(16, 16)
        Button_STEAM_F15C_RF162.TabIndex = 1607
        Button_STEAM_F15C_RF162.TabStop = False
        Button_STEAM_F15C_RF162.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_F15C_RF162, "Module Steam Shop Page")
        Button_STEAM_F15C_RF162.UseVisualStyleBackColor = False
        'Button_CPN_F15C_RF162
        Button_CPN_F15C_RF162.BackColor = SystemColors.Control
        Button_CPN_F15C_RF162.BackgroundImage = My.Resources.Resources.MODULE_CPN_F15C_RF162
        Button_CPN_F15C_RF162.BackgroundImageLayout = ImageLayout.None
        Button_CPN_F15C_RF162.Cursor = Cursors.Hand
        Button_CPN_F15C_RF162.FlatStyle = FlatStyle.Flat
        Button_CPN_F15C_RF162.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button_CPN_F15C_RF162.ForeColor = Color.Black
        Button_CPN_F15C_RF162.ImageAlign = ContentAlignment.MiddleRight
        Button_CPN_F15C_RF162.Location = New Point(4, 4)
        Button_CPN_F15C_RF162.Name = "Button_CPN_F15C_RF162"
        Button_CPN_F15C_RF162.Size = New Size(190, 282)
        Button_CPN_F15C_RF162.TabIndex = 1693
        Button_CPN_F15C_RF162.TabStop = False
        Button_CPN_F15C_RF162.Tag = "MODULE"
        Button_CPN_F15C_RF162.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_CPN_F15C_RF162.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_CPN_F15C_RF162, "DCS: Red Flag 16-2 (F-15C) Campaign")
        Button_CPN_F15C_RF162.UseVisualStyleBackColor = False
        'Panel_CPN_A10C_RF162
        Panel_CPN_A10C_RF162.Controls.Add(Button_INSTALL_CPN_A10C_RF162)
        Panel_CPN_A10C_RF162.Controls.Add(Button_UNINSTALL_CPN_A10C_RF162)
        Panel_CPN_A10C_RF162.Controls.Add(Button_MANUAL_CPN_A10C_RF162)
        Panel_CPN_A10C_RF162.Controls.Add(Button_SHOP_CPN_A10C_RF162)
        Panel_CPN_A10C_RF162.Controls.Add(MetroSetCheckBox_CPN_A10C_RF162)
        Panel_CPN_A10C_RF162.Controls.Add(Button_STEAM_10AC_RF162)
        Panel_CPN_A10C_RF162.Controls.Add(Button_CPN_A10C_RF162)
        Panel_CPN_A10C_RF162.Location = New Point(807, 3)
        Panel_CPN_A10C_RF162.Name = "Panel_CPN_A10C_RF162"
        Panel_CPN_A10C_RF162.Size = New Size(195, 286)
        Panel_CPN_A10C_RF162.TabIndex = 1797
        Panel_CPN_A10C_RF162.Tag = "DCS, A10C, NTTR, Eagle Dynamics, Digital"
        'Button_INSTALL_CPN_A10C_RF162
        Button_INSTALL_CPN_A10C_RF162.BackColor = Color.White
        Button_INSTALL_CPN_A10C_RF162.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_A10C_RF162.BackgroundImage"), Image)
        Button_INSTALL_CPN_A10C_RF162.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_CPN_A10C_RF162.Cursor = Cursors.Hand
        Button_INSTALL_CPN_A10C_RF162.FlatAppearance.BorderSize = 0
        Button_INSTALL_CPN_A10C_RF162.FlatStyle = FlatStyle.Flat
        Button_INSTALL_CPN_A10C_RF162.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_INSTALL_CPN_A10C_RF162.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_CPN_A10C_RF162.Location = New Point(34, 266)
        Button_INSTALL_CPN_A10C_RF162.Name = "Button_INSTALL_CPN_A10C_RF162"
        Button_INSTALL_CPN_A10C_RF162.Size = New Size(16, 16)
        Button_INSTALL_CPN_A10C_RF162.TabIndex = 1270
        Button_INSTALL_CPN_A10C_RF162.TabStop = False
        Button_INSTALL_CPN_A10C_RF162.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_CPN_A10C_RF162, "Install Module")
        Button_INSTALL_CPN_A10C_RF162.UseVisualStyleBackColor = False
        'Button_UNINSTALL_CPN_A10C_RF162
        Button_UNINSTALL_CPN_A10C_RF162.BackColor = Color.White
        Button_UNINSTALL_CPN_A10C_RF162.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_A10C_RF162.BackgroundImage"), Image)
        Button_UNINSTALL_CPN_A10C_RF162.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_CPN_A10C_RF162.Cursor = Cursors.Hand
        Button_UNINSTALL_CPN_A10C_RF162.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_CPN_A10C_RF162.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_CPN_A10C_RF162.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button_UNINSTALL_CPN_A10C_RF162.ImageAlign = ContentAlignment.MiddleRight
    End Sub
#End Region

End Class
