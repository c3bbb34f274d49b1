Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart48()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.TabIndex = 1441
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.Name = "MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.TabIndex = 1437
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.TabIndex = 1636
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F86F
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.TabIndex = 1736
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN, "DCS: Hunters Over The Yalu (F-86F) Campaign")
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18C_SH2
        '
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_SHII_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.Location = New System.Drawing.Point(606, 1463)
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.Name = "MODULES_PANEL_CAMPAIGN_F18C_SH2"
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.TabIndex = 1775
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.Tag = "DCS, F18C, CAUCASUS, Badger633, Digital"
        '
        'MODULES_CAMPAIGNS_F18C_SHII_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_SHII_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_SHII_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_SHII_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_SHII_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_SHII_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_SHII_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_SHII_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_SHII_LABEL_TITLE.TabIndex = 1747
        Me.MODULES_CAMPAIGNS_F18C_SHII_LABEL_TITLE.Text = "SERPENTS HEAD II"
        Me.MODULES_CAMPAIGNS_F18C_SHII_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.TabIndex = 1444
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.TabIndex = 1445
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.TabIndex = 1446
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.TabIndex = 1447
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.TabIndex = 1443
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.TabIndex = 1637
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.TabIndex = 1735
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN, "DCS: Serpents Head II (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_MI8_TC1
        '
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TC1_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.Location = New System.Drawing.Point(807, 1463)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.Name = "MODULES_PANEL_CAMPAIGN_MI8_TC1"
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.TabIndex = 1774
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.Tag = "DCS, MI8MTV2, CAUCASUS, StoneSky, PostWar"
        '
        'MODULES_CAMPAIGNS_MI8_TC1_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_MI8_TC1_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TC1_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TC1_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TC1_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_MI8_TC1_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_MI8_TC1_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_MI8_TC1_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_MI8_TC1_LABEL_TITLE.TabIndex = 1748
        Me.MODULES_CAMPAIGNS_MI8_TC1_LABEL_TITLE.Text = "THE CREW PART I"
        Me.MODULES_CAMPAIGNS_MI8_TC1_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.TabIndex = 1450
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.TabIndex = 1451
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.TabIndex = 1452
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.TabIndex = 1453
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.Name = "MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX"
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.TabIndex = 1449
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.TabIndex = 1638
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MI8MTV2
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.TabIndex = 1732
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN, "DCS: The Crew Part I (MI-8MTV2) Campaign")
        Me.MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18C_RO
        '
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RVO_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.Location = New System.Drawing.Point(1008, 1463)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.Name = "MODULES_PANEL_CAMPAIGN_F18C_RO"
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.TabIndex = 1773
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.Tag = "DCS, F18C, GULF, BalticDragon, Digital"
        '
        'MODULES_CAMPAIGNS_F18C_RVO_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_RVO_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RVO_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RVO_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RVO_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_RVO_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_RVO_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_RVO_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_RVO_LABEL_TITLE.TabIndex = 1749
        Me.MODULES_CAMPAIGNS_F18C_RVO_LABEL_TITLE.Text = "RAVEN ONE"
        Me.MODULES_CAMPAIGNS_F18C_RVO_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.TabIndex = 1456
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.TabIndex = 1457
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.TabIndex = 1458
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.TabIndex = 1459
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.TabIndex = 1455
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.ThemeName = "MetroLight"
    End Sub

End Class
