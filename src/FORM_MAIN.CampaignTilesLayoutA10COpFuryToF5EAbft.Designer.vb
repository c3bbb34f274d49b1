Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.Name = "MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX"
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.TabIndex = 1287
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.TabIndex = 1611
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MULTI_01
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.TabIndex = 1697
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN, "DCS: The Museum Relic (F-86F or MIG-15Bis) Campaign")
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_A10C_OPFURY
        '
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFURY_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Location = New System.Drawing.Point(405, 295)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Name = "MODULES_PANEL_CAMPAIGN_A10C_OPFURY"
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.TabIndex = 1793
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.Tag = "DCS, A10C, CAUCASUS, Falcon12, Digital"
        '
        'MODULES_CAMPAIGNS_A10C_OPFURY_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_A10C_OPFURY_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_LABEL_TITLE.Text = "OPERATION PIERCING FURY"
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.Location = New System.Drawing.Point(144, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.Name = "MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD"
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.TabIndex = 1699
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD, "Download the Free Version of the Campaign.")
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.TabIndex = 1294
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.TabIndex = 1295
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.TabIndex = 1296
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.TabIndex = 1297
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.Name = "MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX"
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.TabIndex = 1293
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.TabIndex = 1612
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10CV1
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.TabIndex = 1698
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN, "DCS: Operation Piercing Fury (A-10C) Campaign")
        Me.MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_A10C_AFT
        '
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_AFT_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.Location = New System.Drawing.Point(606, 295)
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.Name = "MODULES_PANEL_CAMPAIGN_A10C_AFT"
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.TabIndex = 1792
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.Tag = "DCS, A10C, CAUCASUS, MapleFlag, Digital"
        '
        'MODULES_CAMPAIGNS_A10C_AFT_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_A10C_AFT_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_AFT_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_AFT_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_AFT_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_A10C_AFT_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_A10C_AFT_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_A10C_AFT_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_A10C_AFT_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_CAMPAIGNS_A10C_AFT_LABEL_TITLE.Text = "ADVANCED FLIGHT TRAINING"
        Me.MODULES_CAMPAIGNS_A10C_AFT_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.TabIndex = 1300
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.TabIndex = 1301
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.TabIndex = 1302
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.TabIndex = 1303
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.Name = "MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX"
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.TabIndex = 1299
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.TabIndex = 1613
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10CV1
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.TabIndex = 1699
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN, "DCS: Advanced Flight Training (A-10C) Campaign")
        Me.MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F5E_AGB
        '
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_ABFT_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.Location = New System.Drawing.Point(807, 295)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.Name = "MODULES_PANEL_CAMPAIGN_F5E_AGB"
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.TabIndex = 1791
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.Tag = "DCS, F5E, NTTR, MapleFlag, Digital"
        '
        'MODULES_CAMPAIGNS_F5E_ABFT_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F5E_ABFT_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_ABFT_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_ABFT_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_ABFT_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F5E_ABFT_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F5E_ABFT_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_CAMPAIGNS_F5E_ABFT_LABEL_TITLE.Text = "AGGRESSORS BFM"
        Me.MODULES_CAMPAIGNS_F5E_ABFT_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.TabIndex = 1306
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.TabIndex = 1307
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.TabIndex = 1308
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.TabIndex = 1309
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
    End Sub

End Class
