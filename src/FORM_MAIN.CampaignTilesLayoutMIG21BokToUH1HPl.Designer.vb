Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart53()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.TabIndex = 1535
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.TabIndex = 1536
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.TabIndex = 1537
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.Name = "MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX"
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.TabIndex = 1533
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.TabIndex = 1652
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MIG21
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.[None]
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.TabIndex = 1728
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN, "DCS: Constant Peg (MiG-21Bis) Campaign")
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_MIG21_BOK
        '
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_BOK_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.Location = New System.Drawing.Point(204, 2339)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.Name = "MODULES_PANEL_CAMPAIGN_MIG21_BOK"
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.TabIndex = 1762
        Me.MODULES_PANEL_CAMPAIGN_MIG21_BOK.Tag = "DCS, MIG21, CAUCASUS, Sorelro, PostWar"
        '
        'MODULES_CAMPAIGNS_MIG21_BOK_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_MIG21_BOK_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_BOK_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_BOK_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_BOK_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_MIG21_BOK_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_MIG21_BOK_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_LABEL_TITLE.TabIndex = 1748
        Me.MODULES_CAMPAIGNS_MIG21_BOK_LABEL_TITLE.Text = "BATTLE OF KRASNODAR"
        Me.MODULES_CAMPAIGNS_MIG21_BOK_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.TabIndex = 1540
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.TabIndex = 1541
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.TabIndex = 1542
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.TabIndex = 1543
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.Name = "MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX"
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.TabIndex = 1539
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.TabIndex = 1653
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MIG21
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.[None]
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.TabIndex = 1727
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN, "DCS: Battle of Krasnodar (MiG-21Bis) Campaign")
        Me.MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_A10C_IF1
        '
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_IF1_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.Location = New System.Drawing.Point(405, 2339)
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.Name = "MODULES_PANEL_CAMPAIGN_A10C_IF1"
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.TabIndex = 1761
        Me.MODULES_PANEL_CAMPAIGN_A10C_IF1.Tag = "DCS, A10C, NTTR, BalticDragon, Digital"
        '
        'MODULES_CAMPAIGNS_A10C_IF1_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_A10C_IF1_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_IF1_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_IF1_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_IF1_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_A10C_IF1_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_A10C_IF1_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_A10C_IF1_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_A10C_IF1_LABEL_TITLE.TabIndex = 1749
        Me.MODULES_CAMPAIGNS_A10C_IF1_LABEL_TITLE.Text = "IRON FLAG PART I"
        Me.MODULES_CAMPAIGNS_A10C_IF1_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.TabIndex = 1546
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.TabIndex = 1547
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.TabIndex = 1548
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.TabIndex = 1549
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.Name = "MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX"
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.TabIndex = 1545
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.TabIndex = 1654
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10CV1
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.[None]
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.TabIndex = 1725
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN, "DCS: The Iron Flag Part I (A-10C) Campaign")
        Me.MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_UH1H_PL
        '
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PL_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.Location = New System.Drawing.Point(606, 2339)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.Name = "MODULES_PANEL_CAMPAIGN_UH1H_PL"
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.TabIndex = 1760
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PL.Tag = "DCS, UH1H, MARIANAS, Reflected, PostWar"
        '
        'MODULES_CAMPAIGNS_UH1H_PL_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_UH1H_PL_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PL_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PL_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PL_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_UH1H_PL_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_UH1H_PL_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_UH1H_PL_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_UH1H_PL_LABEL_TITLE.TabIndex = 1750
        Me.MODULES_CAMPAIGNS_UH1H_PL_LABEL_TITLE.Text = "PARADISE LOST"
        Me.MODULES_CAMPAIGNS_UH1H_PL_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.TabIndex = 1552
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.TabIndex = 1553
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
    End Sub

End Class
