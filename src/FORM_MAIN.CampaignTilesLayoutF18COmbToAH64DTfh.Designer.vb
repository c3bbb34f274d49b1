Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart61()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_OGL_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_SHOP.TabIndex = 1585
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.TabIndex = 1581
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.TabIndex = 1660
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.TabIndex = 1703
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN, "DCS: Operation Green Line (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18C_OMB
        '
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OMB_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.Location = New System.Drawing.Point(405, 3507)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.Name = "MODULES_PANEL_CAMPAIGN_F18C_OMB"
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.TabIndex = 1813
        Me.MODULES_PANEL_CAMPAIGN_F18C_OMB.Tag = "DCS, F18C, SYRIA, Sandman, Digital"
        '
        'MODULES_CAMPAIGNS_F18C_OMB_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_OMB_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OMB_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OMB_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OMB_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_OMB_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_OMB_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_OMB_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_OMB_LABEL_TITLE.TabIndex = 1754
        Me.MODULES_CAMPAIGNS_F18C_OMB_LABEL_TITLE.Text = "OPERATION MOUNTAIN BREEZE"
        Me.MODULES_CAMPAIGNS_F18C_OMB_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.TabIndex = 1582
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.TabIndex = 1583
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.TabIndex = 1584
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.TabIndex = 1585
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.TabIndex = 1581
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.TabIndex = 1660
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.TabIndex = 1703
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN, "DCS: Flaming Sunrise (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F16C_GAM
        '
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_GAM_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.Location = New System.Drawing.Point(606, 3507)
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.Name = "MODULES_PANEL_CAMPAIGN_F16C_GAM"
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.TabIndex = 1814
        Me.MODULES_PANEL_CAMPAIGN_F16C_GAM.Tag = "DCS, F16C, SYRIA, BalticDragon, Digital"
        '
        'MODULES_CAMPAIGNS_F16C_GAM_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F16C_GAM_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_GAM_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_GAM_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_GAM_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F16C_GAM_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F16C_GAM_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F16C_GAM_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F16C_GAM_LABEL_TITLE.TabIndex = 1754
        Me.MODULES_CAMPAIGNS_F16C_GAM_LABEL_TITLE.Text = "THE GAMBLERS"
        Me.MODULES_CAMPAIGNS_F16C_GAM_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.TabIndex = 1582
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.TabIndex = 1583
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.TabIndex = 1584
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.TabIndex = 1585
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.Name = "MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.TabIndex = 1581
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.TabIndex = 1660
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F16C
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.TabIndex = 1703
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_AH64D_TFH
        '
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_TFH_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.Location = New System.Drawing.Point(807, 3507)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.Name = "MODULES_PANEL_CAMPAIGN_AH64D_TFH"
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.TabIndex = 1815
        Me.MODULES_PANEL_CAMPAIGN_AH64D_TFH.Tag = "DCS, AH64D, SYRIA, FightsOn, Digital"
        '
        'MODULES_CAMPAIGNS_AH64D_TFH_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_AH64D_TFH_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_TFH_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_TFH_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_AH64D_TFH_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_AH64D_TFH_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_LABEL_TITLE.TabIndex = 1757
        Me.MODULES_CAMPAIGNS_AH64D_TFH_LABEL_TITLE.Text = "THE FOUR HORSEMEN"
        Me.MODULES_CAMPAIGNS_AH64D_TFH_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.TabIndex = 1674
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.TabIndex = 1675
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.TabIndex = 1678
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.TabIndex = 1676
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.Name = "MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX"
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.TabIndex = 1673
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.ThemeName = "MetroLight"
    End Sub

End Class
