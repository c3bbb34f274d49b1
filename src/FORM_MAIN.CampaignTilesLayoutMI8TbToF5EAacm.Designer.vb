Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart41()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.Name = "MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.TabIndex = 1305
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.TabIndex = 1614
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F5E
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.TabIndex = 1700
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN, "DCS: Aggressors Basic Training (F-5E) Campaign")
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_MI8_TB
        '
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TB_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.Location = New System.Drawing.Point(1008, 295)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.Name = "MODULES_PANEL_CAMPAIGN_MI8_TB"
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.TabIndex = 1790
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.Tag = "DCS, MI8MTV2, CAUCASUS, Armen, Digital"
        '
        'MODULES_CAMPAIGNS_MI8_TB_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_MI8_TB_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TB_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TB_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TB_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_MI8_TB_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_MI8_TB_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_MI8_TB_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_MI8_TB_LABEL_TITLE.TabIndex = 1702
        Me.MODULES_CAMPAIGNS_MI8_TB_LABEL_TITLE.Text = "THE BORDER"
        Me.MODULES_CAMPAIGNS_MI8_TB_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.TabIndex = 1312
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.TabIndex = 1313
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.TabIndex = 1314
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.TabIndex = 1315
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI8_TB_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.Name = "MODULES_CAMPAIGNS_MI8_TB_CHECKBOX"
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.TabIndex = 1311
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TB_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.TabIndex = 1615
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MI8MTV2
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.TabIndex = 1701
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN, "DCS: The Border (MI-8MTV2) Campaign")
        Me.MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_A10C_SS
        '
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_SS_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.Location = New System.Drawing.Point(3, 587)
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.Name = "MODULES_PANEL_CAMPAIGN_A10C_SS"
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.TabIndex = 1789
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.Tag = "DCS, A10C, CAUCASUS, Eagle Dynamics, Digital"
        '
        'MODULES_CAMPAIGNS_A10C_SS_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_A10C_SS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_SS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_SS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_SS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_A10C_SS_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_A10C_SS_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_A10C_SS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_A10C_SS_LABEL_TITLE.TabIndex = 1707
        Me.MODULES_CAMPAIGNS_A10C_SS_LABEL_TITLE.Text = "STONE SHIELD"
        Me.MODULES_CAMPAIGNS_A10C_SS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.TabIndex = 1318
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.TabIndex = 1319
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.TabIndex = 1320
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.TabIndex = 1321
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_SS_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.Name = "MODULES_CAMPAIGNS_A10C_SS_CHECKBOX"
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.TabIndex = 1317
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_SS_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.TabIndex = 1616
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10CV1
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.TabIndex = 1706
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN, "DCS: Stone Shield (A-10C) Campaign")
        Me.MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F5E_AAM
        '
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_AACM_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.Location = New System.Drawing.Point(204, 587)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.Name = "MODULES_PANEL_CAMPAIGN_F5E_AAM"
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.TabIndex = 1788
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.Tag = "DCS, F5E, NTTR, MapleFlag, Digital"
        '
        'MODULES_CAMPAIGNS_F5E_AACM_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F5E_AACM_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_AACM_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_AACM_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_AACM_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F5E_AACM_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F5E_AACM_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F5E_AACM_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F5E_AACM_LABEL_TITLE.TabIndex = 1708
        Me.MODULES_CAMPAIGNS_F5E_AACM_LABEL_TITLE.Text = "AGGRESSORS ACM"
        Me.MODULES_CAMPAIGNS_F5E_AACM_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.TabIndex = 1324
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.TabIndex = 1325
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.TabIndex = 1326
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.TabIndex = 1327
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.Name = "MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.TabIndex = 1323
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.TabIndex = 1617
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
    End Sub
End Class
