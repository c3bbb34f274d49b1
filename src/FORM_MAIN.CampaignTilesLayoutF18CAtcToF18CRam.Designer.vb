Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart64()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        '
        'MODULES_CAMPAIGNS_F18C_ATC_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_ATC_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ATC_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_ATC_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_ATC_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_ATC_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_ATC_LABEL_TITLE.TabIndex = 1754
        Me.MODULES_CAMPAIGNS_F18C_ATC_LABEL_TITLE.Text = "ARTIC THUNDER"
        Me.MODULES_CAMPAIGNS_F18C_ATC_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.TabIndex = 1582
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.TabIndex = 1583
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.TabIndex = 1584
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.TabIndex = 1585
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.TabIndex = 1581
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.TabIndex = 1660
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.TabIndex = 1703
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN, "DCS: Flaming Sunrise (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F16C_ATC
        '
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.Location = New System.Drawing.Point(3, 4091)
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.Name = "MODULES_PANEL_CAMPAIGN_F16C_ATC"
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.TabIndex = 1824
        Me.MODULES_PANEL_CAMPAIGN_F16C_ATC.Tag = ""
        '
        'MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE.TabIndex = 1754
        Me.MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE.Text = "ARTIC THUNDER"
        Me.MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.TabIndex = 1582
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.TabIndex = 1583
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.TabIndex = 1584
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.TabIndex = 1585
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.Name = "MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.TabIndex = 1581
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.TabIndex = 1660
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F16C
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.TabIndex = 1703
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN, "DCS: Flaming Sunrise (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_MOS_FFC
        '
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.Controls.Add(Me.MODULES_CAMPAIGNS_MOS_FFC_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.Controls.Add(Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.Controls.Add(Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.Controls.Add(Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.Controls.Add(Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.Controls.Add(Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.Controls.Add(Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.Controls.Add(Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.Location = New System.Drawing.Point(204, 4091)
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.Name = "MODULES_PANEL_CAMPAIGN_MOS_FFC"
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.TabIndex = 1825
        Me.MODULES_PANEL_CAMPAIGN_MOS_FFC.Tag = ""
        '
        'MODULES_CAMPAIGNS_MOS_FFC_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_MOS_FFC_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOS_FFC_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOS_FFC_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOS_FFC_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_MOS_FFC_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_MOS_FFC_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_MOS_FFC_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_MOS_FFC_LABEL_TITLE.TabIndex = 1755
        Me.MODULES_CAMPAIGNS_MOS_FFC_LABEL_TITLE.Text = "FREEMAN'S FOLLY"
        Me.MODULES_CAMPAIGNS_MOS_FFC_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.TabIndex = 1681
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.TabIndex = 1685
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.TabIndex = 1682
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.Name = "MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX"
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.TabIndex = 1680
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.TabIndex = 1683
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.TabIndex = 1684
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MOSQUITOFBVI
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.TabIndex = 1686
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN, "DCS: V For Victory (Mosquito FB Mk. VI) Campaign")
        Me.MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18C_RAM
        '
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RAM_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.Location = New System.Drawing.Point(405, 4091)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.Name = "MODULES_PANEL_CAMPAIGN_F18C_RAM"
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.TabIndex = 1826
        Me.MODULES_PANEL_CAMPAIGN_F18C_RAM.Tag = ""
        '
        'MODULES_CAMPAIGNS_F18C_RAM_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_RAM_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RAM_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RAM_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RAM_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_RAM_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_RAM_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_RAM_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_RAM_LABEL_TITLE.TabIndex = 1754
        Me.MODULES_CAMPAIGNS_F18C_RAM_LABEL_TITLE.Text = "THE RAMPAGERS"
        Me.MODULES_CAMPAIGNS_F18C_RAM_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.TabIndex = 1582
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
    End Sub

End Class
