Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart51()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.Location = New System.Drawing.Point(3, 2047)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.Name = "MODULES_PANEL_CAMPAIGN_F18C_RS"
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.TabIndex = 1769
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.Tag = "DCS, F18C, GULF, Inverted, Digital"
        '
        'MODULES_CAMPAIGNS_F18C_RSQ_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_RSQ_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RSQ_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RSQ_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RSQ_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_RSQ_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_RSQ_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_LABEL_TITLE.TabIndex = 1746
        Me.MODULES_CAMPAIGNS_F18C_RSQ_LABEL_TITLE.Text = "RISING SQUALL"
        Me.MODULES_CAMPAIGNS_F18C_RSQ_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.TabIndex = 1498
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.TabIndex = 1499
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.TabIndex = 1500
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.TabIndex = 1501
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.TabIndex = 1497
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.TabIndex = 1646
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.TabIndex = 1729
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN, "DCS: Rising Squall (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM
        '
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.Location = New System.Drawing.Point(204, 2047)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.Name = "MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM"
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.TabIndex = 1768
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.Tag = "DCS, A10C, GULF, GroundPounder, Digital"
        '
        'MODULES_CAMPAIGNS_A10C_OPFREEDOM_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_A10C_OPFREEDOM_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_LABEL_TITLE.TabIndex = 1747
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_LABEL_TITLE.Text = "OPERATION PERSIAN FREEDOM"
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.TabIndex = 1504
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.TabIndex = 1505
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.TabIndex = 1506
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.TabIndex = 1507
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.Name = "MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX"
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.TabIndex = 1503
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.TabIndex = 1647
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10CV1
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.TabIndex = 1726
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN, "DCS: Operation Persian Freedom (A-10C) Campaign")
        Me.MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_KA50_TP
        '
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.Controls.Add(Me.MODULES_CAMPAIGNS_KA50_TP_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.Controls.Add(Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.Controls.Add(Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.Controls.Add(Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.Controls.Add(Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.Controls.Add(Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.Controls.Add(Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.Controls.Add(Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.Location = New System.Drawing.Point(405, 2047)
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.Name = "MODULES_PANEL_CAMPAIGN_KA50_TP"
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.TabIndex = 1767
        Me.MODULES_PANEL_CAMPAIGN_KA50_TP.Tag = "DCS, KA50, GULF, Armen, Digital"
        '
        'MODULES_CAMPAIGNS_KA50_TP_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_KA50_TP_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_KA50_TP_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_KA50_TP_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_KA50_TP_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_KA50_TP_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_KA50_TP_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_KA50_TP_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_KA50_TP_LABEL_TITLE.TabIndex = 1748
        Me.MODULES_CAMPAIGNS_KA50_TP_LABEL_TITLE.Text = "THE PANDEMIC"
        Me.MODULES_CAMPAIGNS_KA50_TP_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.TabIndex = 1510
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.TabIndex = 1511
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.TabIndex = 1512
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.TabIndex = 1513
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_KA50_TP_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.Name = "MODULES_CAMPAIGNS_KA50_TP_CHECKBOX"
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.TabIndex = 1509
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_KA50_TP_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.TabIndex = 1648
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_KA50V2
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.TabIndex = 1724
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN, "DCS: The Pandemic (KA-50) Campaign")
        Me.MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_P47D_TWP
        '
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.Controls.Add(Me.MODULES_CAMPAIGNS_P47D_TWP_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.Controls.Add(Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.Controls.Add(Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.Controls.Add(Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.Controls.Add(Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.Controls.Add(Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.Controls.Add(Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.Controls.Add(Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.Location = New System.Drawing.Point(606, 2047)
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.Name = "MODULES_PANEL_CAMPAIGN_P47D_TWP"
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.TabIndex = 1766
        Me.MODULES_PANEL_CAMPAIGN_P47D_TWP.Tag = "DCS, P47D, CHANNEL, Reflected, WW2"
        '
        'MODULES_CAMPAIGNS_P47D_TWP_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_P47D_TWP_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P47D_TWP_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P47D_TWP_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P47D_TWP_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_P47D_TWP_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_P47D_TWP_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_P47D_TWP_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_P47D_TWP_LABEL_TITLE.TabIndex = 1749
        Me.MODULES_CAMPAIGNS_P47D_TWP_LABEL_TITLE.Text = "THE WOLFPACK"
        Me.MODULES_CAMPAIGNS_P47D_TWP_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
    End Sub
End Class
