Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart50()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.TabIndex = 1737
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN, "DCS: Sky warrior (AV-8B) Campaign")
        Me.MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18C_OPON
        '
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OPN_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.Location = New System.Drawing.Point(606, 1755)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.Name = "MODULES_PANEL_CAMPAIGN_F18C_OPON"
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.TabIndex = 1772
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.Tag = "DCS, F18C, CAUCASUS, BalticDragon, Digital"
        '
        'MODULES_CAMPAIGNS_F18C_OPN_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_OPN_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OPN_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OPN_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OPN_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_OPN_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_OPN_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_OPN_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_OPN_LABEL_TITLE.TabIndex = 1748
        Me.MODULES_CAMPAIGNS_F18C_OPN_LABEL_TITLE.Text = "OPERATION PONTUS"
        Me.MODULES_CAMPAIGNS_F18C_OPN_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.TabIndex = 1480
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.TabIndex = 1481
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.TabIndex = 1482
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.TabIndex = 1483
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.TabIndex = 1479
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.TabIndex = 1643
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.TabIndex = 1734
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN, "DCS: Operation Pontus (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F5E_BSR
        '
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_BSR_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.Controls.Add(Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.Location = New System.Drawing.Point(807, 1755)
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.Name = "MODULES_PANEL_CAMPAIGN_F5E_BSR"
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.TabIndex = 1771
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.Tag = "DCS, F5E, CAUCASUS, Sorelro, PostWar"
        '
        'MODULES_CAMPAIGNS_F5E_BSR_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F5E_BSR_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_BSR_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_BSR_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_BSR_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F5E_BSR_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F5E_BSR_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F5E_BSR_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F5E_BSR_LABEL_TITLE.TabIndex = 1749
        Me.MODULES_CAMPAIGNS_F5E_BSR_LABEL_TITLE.Text = "BLACK SEA RESOLVE"
        Me.MODULES_CAMPAIGNS_F5E_BSR_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.TabIndex = 1486
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.TabIndex = 1487
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.TabIndex = 1488
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.TabIndex = 1489
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.Name = "MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.TabIndex = 1485
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.TabIndex = 1644
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F5E
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.TabIndex = 1733
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN, "DCS: Black Sea Resolve '79 (F-5E) Campaign")
        Me.MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F16C_RF211
        '
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_RF211_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.Controls.Add(Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.Location = New System.Drawing.Point(1008, 1755)
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.Name = "MODULES_PANEL_CAMPAIGN_F16C_RF211"
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.TabIndex = 1770
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.Tag = "DCS, F16C, NTTR, Bunyap, Digital"
        '
        'MODULES_CAMPAIGNS_F16C_RF211_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F16C_RF211_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_RF211_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_RF211_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_RF211_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F16C_RF211_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F16C_RF211_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F16C_RF211_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F16C_RF211_LABEL_TITLE.TabIndex = 1750
        Me.MODULES_CAMPAIGNS_F16C_RF211_LABEL_TITLE.Text = "RED FLAG 21-1"
        Me.MODULES_CAMPAIGNS_F16C_RF211_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.TabIndex = 1492
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.TabIndex = 1493
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.TabIndex = 1494
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.TabIndex = 1495
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.Name = "MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.TabIndex = 1491
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.TabIndex = 1645
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F16C
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.TabIndex = 1730
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN, "DCS: Red Flag 21-1 (F-16CM) Campaign")
        Me.MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18C_RS
        '
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RSQ_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM)
    End Sub

End Class
