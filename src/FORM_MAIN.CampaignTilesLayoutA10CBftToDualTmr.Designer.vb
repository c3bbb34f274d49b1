Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure Is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do Not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart39()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.TabIndex = 1273
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.Name = "MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX"
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.TabIndex = 1269
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.TabIndex = 1608
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10CV1
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.TabIndex = 1694
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN, "DCS: Red Flag 16-2 (A-10C) Campaign")
        Me.MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_BFT_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.Location = New System.Drawing.Point(1008, 3)
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.Name = "MODULES_PANEL_CAMPAIGN_A10C_BFT"
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.TabIndex = 1796
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.Tag = "DCS, A10C, NTTR, MapleFlag, Digital"
        Me.MODULES_CAMPAIGNS_A10C_BFT_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_BFT_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_BFT_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_BFT_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_A10C_BFT_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_A10C_BFT_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_A10C_BFT_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_A10C_BFT_LABEL_TITLE.TabIndex = 1696
        Me.MODULES_CAMPAIGNS_A10C_BFT_LABEL_TITLE.Text = "BASIC FLIGHT TRAINING"
        Me.MODULES_CAMPAIGNS_A10C_BFT_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.TabIndex = 1276
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.TabIndex = 1277
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.TabIndex = 1278
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.TabIndex = 1279
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.Name = "MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX"
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.TabIndex = 1275
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.TabIndex = 1609
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10CV1
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.TabIndex = 1695
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN, "DCS: Basic Flight Training (A-10C) Campaign")
        Me.MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_HS_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.Location = New System.Drawing.Point(3, 295)
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.Name = "MODULES_PANEL_CAMPAIGN_P51D_HS"
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.TabIndex = 1795
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.Tag = "DCS, P51D, CAUCASUS, DK, Digital"
        Me.MODULES_CAMPAIGNS_P51D_HS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_HS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_HS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_HS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_P51D_HS_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_P51D_HS_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_P51D_HS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_P51D_HS_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_CAMPAIGNS_P51D_HS_LABEL_TITLE.Text = "HIGH STAKES"
        Me.MODULES_CAMPAIGNS_P51D_HS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.TabIndex = 1282
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.TabIndex = 1283
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.TabIndex = 1284
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.TabIndex = 1285
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.Name = "MODULES_CAMPAIGNS_P51D_HS_CHECKBOX"
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.TabIndex = 1281
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_HS_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.TabIndex = 1610
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_P51D
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.TabIndex = 1696
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN, "DCS: The High Stakes (P-51D) Campaign")
        Me.MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_TMR_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.Location = New System.Drawing.Point(204, 295)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.Name = "MODULES_PANEL_CAMPAIGN_MULTI_TMR"
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.TabIndex = 1794
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.Tag = "DCS, MULTI01, CAUCASUS, Apache600, PostWar"
        Me.MODULES_CAMPAIGNS_DUAL_TMR_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_TMR_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_TMR_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_TMR_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_DUAL_TMR_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_DUAL_TMR_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_LABEL_TITLE.TabIndex = 1698
        Me.MODULES_CAMPAIGNS_DUAL_TMR_LABEL_TITLE.Text = "THE MUSEUM RELIC"
        Me.MODULES_CAMPAIGNS_DUAL_TMR_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.TabIndex = 1288
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.TabIndex = 1289
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.TabIndex = 1290
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.TabIndex = 1291
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))

    End Sub

End Class
