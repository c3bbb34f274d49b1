Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart54()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.TabIndex = 1554
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.TabIndex = 1555
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.Name = "MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX"
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.TabIndex = 1551
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.TabIndex = 1655
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_UH1H
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.TabIndex = 1723
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN, "DCS: Paradise Lost (UH-1H) Campaign")
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18C_OCN
        '
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OCN_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.Location = New System.Drawing.Point(807, 2339)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.Name = "MODULES_PANEL_CAMPAIGN_F18C_OCN"
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.TabIndex = 1759
        Me.MODULES_PANEL_CAMPAIGN_F18C_OCN.Tag = "DCS, F18C, SYRIA, GroundPounder, Digital"
        '
        'MODULES_CAMPAIGNS_F18C_OCN_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_OCN_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OCN_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OCN_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OCN_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_OCN_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_OCN_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_OCN_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_OCN_LABEL_TITLE.TabIndex = 1751
        Me.MODULES_CAMPAIGNS_F18C_OCN_LABEL_TITLE.Text = "OPERATION CERBERUS NORTH"
        Me.MODULES_CAMPAIGNS_F18C_OCN_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.TabIndex = 1558
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.TabIndex = 1559
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.TabIndex = 1560
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.TabIndex = 1561
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.TabIndex = 1557
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.TabIndex = 1656
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.TabIndex = 1721
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN, "DCS: Operation Cerberus North (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_MULTI_MAD
        '
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MAD_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.Location = New System.Drawing.Point(1008, 2339)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.Name = "MODULES_PANEL_CAMPAIGN_MULTI_MAD"
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.TabIndex = 1758
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MAD.Tag = "DCS, MULTI03, GULF, StoneSky, Digital"
        '
        'MODULES_CAMPAIGNS_DUAL_MAD_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_DUAL_MAD_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MAD_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MAD_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_DUAL_MAD_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_DUAL_MAD_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_LABEL_TITLE.TabIndex = 1752
        Me.MODULES_CAMPAIGNS_DUAL_MAD_LABEL_TITLE.Text = "MUTUALLY ASSURED DESTRUCTION"
        Me.MODULES_CAMPAIGNS_DUAL_MAD_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.TabIndex = 1564
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.TabIndex = 1565
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.TabIndex = 1566
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.TabIndex = 1567
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.Name = "MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX"
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.TabIndex = 1563
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.TabIndex = 1657
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MULTI_03
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.TabIndex = 1718
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN, "DCS: Mutually Assured Destruction (UH-1H or SA-342) Campaign")
        Me.MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_AV8B_OHF
        '
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_OHF_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.Location = New System.Drawing.Point(3, 2631)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.Name = "MODULES_PANEL_CAMPAIGN_AV8B_OHF"
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.TabIndex = 1757
        Me.MODULES_PANEL_CAMPAIGN_AV8B_OHF.Tag = "DCS, AV8B, GULF, Sorelro, Digital"
        '
        'MODULES_CAMPAIGNS_AV8B_OHF_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_AV8B_OHF_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_OHF_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_OHF_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_OHF_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_AV8B_OHF_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_AV8B_OHF_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_LABEL_TITLE.TabIndex = 1752
        Me.MODULES_CAMPAIGNS_AV8B_OHF_LABEL_TITLE.Text = "HORMUZ FREEDOM"
        Me.MODULES_CAMPAIGNS_AV8B_OHF_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.TabIndex = 1570
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.TabIndex = 1571
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.TabIndex = 1572
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.TabIndex = 1573
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.BackgroundColor = System.Drawing.Color.White
    End Sub
End Class
