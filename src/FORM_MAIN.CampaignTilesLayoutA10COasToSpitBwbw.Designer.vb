Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart55()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.Name = "MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX"
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.TabIndex = 1569
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.TabIndex = 1658
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_AV8B
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.TabIndex = 1705
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN, "DCS: Operation Hormuz Freedom (AV-8B) Campaign")
        Me.MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_A10C_OAS
        '
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OAS_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.Location = New System.Drawing.Point(204, 2631)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.Name = "MODULES_PANEL_CAMPAIGN_A10C_OAS"
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.TabIndex = 1756
        Me.MODULES_PANEL_CAMPAIGN_A10C_OAS.Tag = "DCS, A10C, CAUCASUS, CombatKing, Digital"
        '
        'MODULES_CAMPAIGNS_A10C_OAS_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_A10C_OAS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OAS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OAS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OAS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_A10C_OAS_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_A10C_OAS_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_A10C_OAS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_A10C_OAS_LABEL_TITLE.TabIndex = 1753
        Me.MODULES_CAMPAIGNS_A10C_OAS_LABEL_TITLE.Text = "OPERATION AGILE SPEAR"
        Me.MODULES_CAMPAIGNS_A10C_OAS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.TabIndex = 1576
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.TabIndex = 1577
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.TabIndex = 1578
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.TabIndex = 1579
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.Name = "MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX"
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.TabIndex = 1575
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.TabIndex = 1659
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10CV1
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.TabIndex = 1704
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN, "DCS: Operation Agile Spear (A-10C) Campaign")
        Me.MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F14_OSW
        '
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.Controls.Add(Me.MODULES_CAMPAIGNS_F14_OSW_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.Controls.Add(Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.Controls.Add(Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.Controls.Add(Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.Controls.Add(Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.Controls.Add(Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.Controls.Add(Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.Controls.Add(Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.Location = New System.Drawing.Point(405, 2631)
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.Name = "MODULES_PANEL_CAMPAIGN_F14_OSW"
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.TabIndex = 1755
        Me.MODULES_PANEL_CAMPAIGN_F14_OSW.Tag = "DCS, F14AB, GULF, Sandman, Digital"
        '
        'MODULES_CAMPAIGNS_F14_OSW_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F14_OSW_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_OSW_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_OSW_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_OSW_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F14_OSW_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F14_OSW_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F14_OSW_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F14_OSW_LABEL_TITLE.TabIndex = 1754
        Me.MODULES_CAMPAIGNS_F14_OSW_LABEL_TITLE.Text = "OPERATION SANDWORM"
        Me.MODULES_CAMPAIGNS_F14_OSW_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.TabIndex = 1582
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.TabIndex = 1583
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.TabIndex = 1584
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.TabIndex = 1585
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_OSW_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.Name = "MODULES_CAMPAIGNS_F14_OSW_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.TabIndex = 1581
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_OSW_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.TabIndex = 1660
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F14AB
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.TabIndex = 1703
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN, "DCS: Operation Sandworm (F-14B) Campaign")
        Me.MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_SPIT_BWBW
        '
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_BWBW_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.Location = New System.Drawing.Point(606, 2631)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.Name = "MODULES_PANEL_CAMPAIGN_SPIT_BWBW"
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.TabIndex = 1754
        Me.MODULES_PANEL_CAMPAIGN_SPIT_BWBW.Tag = "DCS, SPIT, CHANNEL, Reflected, WW2"
        '
        'MODULES_CAMPAIGNS_SPIT_BWBW_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_SPIT_BWBW_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_LABEL_TITLE.TabIndex = 1755
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_LABEL_TITLE.Text = "BEWARE! BEWARE!"
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.TabIndex = 1588
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.TabIndex = 1589
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.TabIndex = 1590
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.TabIndex = 1591
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.Name = "MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX"
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.TabIndex = 1587
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
