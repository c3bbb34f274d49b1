Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart46()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.TabIndex = 1403
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.TabIndex = 1404
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.TabIndex = 1405
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.Name = "MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX"
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.TabIndex = 1401
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.TabIndex = 1630
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_ASSETPACK_COMBINEDARMS
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.TabIndex = 1744
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN, "DCS: Frontlines Georgia (Combined Arms) Campaign")
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_P51D_BNB
        '
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_BNB_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.Location = New System.Drawing.Point(606, 1171)
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.Name = "MODULES_PANEL_CAMPAIGN_P51D_BNB"
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.TabIndex = 1778
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.Tag = "DCS, P51D, NORMANDY, Reflected, WW2"
        '
        'MODULES_CAMPAIGNS_P51D_BNB_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_P51D_BNB_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_BNB_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_BNB_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_BNB_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_P51D_BNB_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_P51D_BNB_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_P51D_BNB_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_P51D_BNB_LABEL_TITLE.TabIndex = 1746
        Me.MODULES_CAMPAIGNS_P51D_BNB_LABEL_TITLE.Text = "BLUE NOSED BASTARDS OF BODNEY"
        Me.MODULES_CAMPAIGNS_P51D_BNB_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.TabIndex = 1408
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.TabIndex = 1409
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.TabIndex = 1410
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.TabIndex = 1411
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.Name = "MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX"
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.TabIndex = 1407
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.TabIndex = 1631
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_P51D
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.TabIndex = 1745
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN, "DCS: Blue Nosed Bastards of Bodney (P-51D) Campaign")
        Me.MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_A10C_TEWv3
        '
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.Location = New System.Drawing.Point(807, 1171)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.Name = "MODULES_PANEL_CAMPAIGN_A10C_TEWv3"
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.TabIndex = 1777
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.Tag = "DCS, A10C, CAUCASUS, BalticDragon, Digital"
        '
        'MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN_LABEL_TITLE.TabIndex = 1747
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN_LABEL_TITLE.Text = "THE ENEMY WITHIN v3.0"
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.TabIndex = 1414
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.TabIndex = 1415
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.TabIndex = 1416
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.TabIndex = 1417
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.Name = "MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX"
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.TabIndex = 1413
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.TabIndex = 1632
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10CV1
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.TabIndex = 1746
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN, "DCS: The Enemy Within v3.0 (A-10C) Campaign")
        Me.MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18_AGB
        '
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ABFM_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.Location = New System.Drawing.Point(1008, 1171)
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.Name = "MODULES_PANEL_CAMPAIGN_F18_AGB"
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.TabIndex = 1776
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.Tag = "DCS, F18C, NTTR, MapleFlag, Digital"
        '
        'MODULES_CAMPAIGNS_F18C_ABFM_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_ABFM_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ABFM_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ABFM_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ABFM_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_ABFM_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_ABFM_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_LABEL_TITLE.TabIndex = 1748
        Me.MODULES_CAMPAIGNS_F18C_ABFM_LABEL_TITLE.Text = "AGGRESSORS BFM"
        Me.MODULES_CAMPAIGNS_F18C_ABFM_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.TabIndex = 1420
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.TabIndex = 1421
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
End Sub
End Class
