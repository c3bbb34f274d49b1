Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Form Initialization | OK"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart44()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.TabIndex = 1366
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.TabIndex = 1367
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.TabIndex = 1368
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.TabIndex = 1369
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.Name = "MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX"
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.TabIndex = 1365
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.TabIndex = 1624
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_AJS37
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.TabIndex = 1714
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN, "DCS: Red Flag 16-2 (AJS-37) Campaign")
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F15C_AGB
        '
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_ABFM_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.Location = New System.Drawing.Point(606, 879)
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.Name = "MODULES_PANEL_CAMPAIGN_F15C_AGB"
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.TabIndex = 1780
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.Tag = "FC3, F15C, NTTR, MapleFlag, Digital"
        '
        'MODULES_CAMPAIGNS_F15C_ABFM_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F15C_ABFM_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_ABFM_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_ABFM_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_ABFM_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F15C_ABFM_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F15C_ABFM_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_LABEL_TITLE.TabIndex = 1716
        Me.MODULES_CAMPAIGNS_F15C_ABFM_LABEL_TITLE.Text = "AGGRESSORS BFM"
        Me.MODULES_CAMPAIGNS_F15C_ABFM_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.TabIndex = 1372
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.TabIndex = 1373
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.TabIndex = 1374
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.TabIndex = 1375
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.Name = "MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.TabIndex = 1371
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.TabIndex = 1625
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F15C
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.TabIndex = 1715
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN, "DCS: Aggressors Basic (F-15C) Campaign")
        Me.MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_L39ZA_KUR
        '
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.Controls.Add(Me.MODULES_CAMPAIGNS_L39_KUR_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.Controls.Add(Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.Controls.Add(Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.Controls.Add(Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.Controls.Add(Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.Controls.Add(Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.Controls.Add(Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.Controls.Add(Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.Location = New System.Drawing.Point(807, 879)
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.Name = "MODULES_PANEL_CAMPAIGN_L39ZA_KUR"
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.TabIndex = 1781
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.Tag = "DCS, L39ZA, CAUCASUS, Eagle Dynamics, PostWar"
        '
        'MODULES_CAMPAIGNS_L39_KUR_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_L39_KUR_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_L39_KUR_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_L39_KUR_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_L39_KUR_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_L39_KUR_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_L39_KUR_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_L39_KUR_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_L39_KUR_LABEL_TITLE.TabIndex = 1717
        Me.MODULES_CAMPAIGNS_L39_KUR_LABEL_TITLE.Text = "KURSANT"
        Me.MODULES_CAMPAIGNS_L39_KUR_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.TabIndex = 1378
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.TabIndex = 1379
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.TabIndex = 1380
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.TabIndex = 1381
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_L39_KUR_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.Name = "MODULES_CAMPAIGNS_L39_KUR_CHECKBOX"
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.TabIndex = 1377
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_L39_KUR_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.TabIndex = 1626
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_L39CZA
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.TabIndex = 1716
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN, "DCS: Kursant (L-39ZA) Campaign")
        Me.MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162
        '
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.Location = New System.Drawing.Point(1008, 879)
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.Name = "MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162"
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.TabIndex = 1780
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.Tag = "DCS, M2KC, NTTR, BalticDragon, Digital"
        '
        'MODULES_CAMPAIGNS_MIRAGE2000_RF162_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_MIRAGE2000_RF162_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_LABEL_TITLE.TabIndex = 1718
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_LABEL_TITLE.Text = "RED FLAG 16-2"
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.TabIndex = 1384
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
    End Sub

#End Region

End Class
