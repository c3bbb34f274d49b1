Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart59()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.TabIndex = 1582
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.TabStop = False
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL, "Install Module")
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL
        '
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL"
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.TabIndex = 1583
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.TabStop = False
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL, "Uninstall Module")
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS
        '
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS"
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.TabIndex = 1584
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.TabStop = False
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS, "Module Manuals")
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP
        '
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP"
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.TabIndex = 1585
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.TabStop = False
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP, "Module ED E-Shop Page")
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX
        '
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.Checked = False
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.IsDerivedStyle = True
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.Name = "MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX"
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.StyleManager = STYLE_MANAGER_MAIN
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.TabIndex = 1581
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.TabStop = False
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.ThemeAuthor = "Narwin"
        MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM
        '
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM"
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.TabIndex = 1660
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.TabStop = False
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM, "Module Steam Shop Page")
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN
        '
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_UH1H
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN"
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.TabIndex = 1703
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.TabStop = False
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.Tag = "MODULE"
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN, "DCS: The Last Show (UH-1H) Campaign")
        MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_MI24P_TBP
        '
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.Controls.Add(MODULES_CAMPAIGNS_MI24P_TBP_LABEL_TITLE)
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.Controls.Add(MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL)
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.Controls.Add(MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL)
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.Controls.Add(MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS)
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.Controls.Add(MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP)
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.Controls.Add(MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX)
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.Controls.Add(MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM)
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.Controls.Add(MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN)
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.Location = New System.Drawing.Point(405, 3215)
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.Name = "MODULES_PANEL_CAMPAIGN_MI24P_TBP"
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.Size = New System.Drawing.Size(195, 286)
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.TabIndex = 1807
        MODULES_PANEL_CAMPAIGN_MI24P_TBP.Tag = "DCS, MI24P, CAUCASUS, Armen, Digital"
        '
        'MODULES_CAMPAIGNS_MI24P_TBP_LABEL_TITLE
        '
        MODULES_CAMPAIGNS_MI24P_TBP_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_MI24P_TBP_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_MI24P_TBP_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_MI24P_TBP_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        MODULES_CAMPAIGNS_MI24P_TBP_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_MI24P_TBP_LABEL_TITLE"
        MODULES_CAMPAIGNS_MI24P_TBP_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        MODULES_CAMPAIGNS_MI24P_TBP_LABEL_TITLE.TabIndex = 1754
        MODULES_CAMPAIGNS_MI24P_TBP_LABEL_TITLE.Text = "THE BORDER : PREQUEL"
        MODULES_CAMPAIGNS_MI24P_TBP_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL
        '
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL"
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.TabIndex = 1582
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.TabStop = False
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL, "Install Module")
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL
        '
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL"
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.TabIndex = 1583
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.TabStop = False
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL, "Uninstall Module")
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS
        '
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS"
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.TabIndex = 1584
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.TabStop = False
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS, "Module Manuals")
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP
        '
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP"
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.TabIndex = 1585
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.TabStop = False
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP, "Module ED E-Shop Page")
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX
        '
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.Checked = False
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.IsDerivedStyle = True
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.Name = "MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX"
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.StyleManager = STYLE_MANAGER_MAIN
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.TabIndex = 1581
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.TabStop = False
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.ThemeAuthor = "Narwin"
        MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM
        '
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM"
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.TabIndex = 1660
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.TabStop = False
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM, "Module Steam Shop Page")
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN
        '
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MI24P
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN"
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.TabIndex = 1703
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.TabStop = False
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.Tag = "MODULE"
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F16C_FIWOS
        '
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.Controls.Add(MODULES_CAMPAIGNS_F16C_FIWOS_LABEL_TITLE)
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.Controls.Add(MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL)
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.Controls.Add(MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL)
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.Controls.Add(MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS)
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.Controls.Add(MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP)
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.Controls.Add(MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX)
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.Controls.Add(MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM)
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.Controls.Add(MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN)
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.Location = New System.Drawing.Point(606, 3215)
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.Name = "MODULES_PANEL_CAMPAIGN_F16C_FIWOS"
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.Size = New System.Drawing.Size(195, 286)
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.TabIndex = 1808
        MODULES_PANEL_CAMPAIGN_F16C_FIWOS.Tag = "DCS, F16C, CAUCASUS, Armen, Digital"
        '
        'MODULES_CAMPAIGNS_F16C_FIWOS_LABEL_TITLE
        '
        MODULES_CAMPAIGNS_F16C_FIWOS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_F16C_FIWOS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_F16C_FIWOS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_F16C_FIWOS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        MODULES_CAMPAIGNS_F16C_FIWOS_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F16C_FIWOS_LABEL_TITLE"
        MODULES_CAMPAIGNS_F16C_FIWOS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        MODULES_CAMPAIGNS_F16C_FIWOS_LABEL_TITLE.TabIndex = 1754
        MODULES_CAMPAIGNS_F16C_FIWOS_LABEL_TITLE.Text = "FIRST IN : WEASELS OVER SYRIA"
        MODULES_CAMPAIGNS_F16C_FIWOS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL
        '
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL"
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.TabIndex = 1582
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.TabStop = False
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL, "Install Module")
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL
        '
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL"
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.TabIndex = 1583
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.TabStop = False
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL, "Uninstall Module")
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS
        '
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS"
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.TabIndex = 1584
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.TabStop = False
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS, "Module Manuals")
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP
        '
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP"
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.TabIndex = 1585
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.TabStop = False
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP, "Module ED E-Shop Page")
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX
        '
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.Checked = False
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.IsDerivedStyle = True
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.Name = "MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX"
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.StyleManager = STYLE_MANAGER_MAIN
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.TabIndex = 1581
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.TabStop = False
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.ThemeAuthor = "Narwin"
        MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM
        '
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM"
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.TabIndex = 1660
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.TabStop = False
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM, "Module Steam Shop Page")
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN
        '
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F16C
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN"
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.TabIndex = 1703
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.TabStop = False
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.Tag = "MODULE"
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_KA50_MAD
        '
        MODULES_PANEL_CAMPAIGN_KA50_MAD.Controls.Add(MODULES_CAMPAIGNS_KA50_MAD_LABEL_TITLE)
        MODULES_PANEL_CAMPAIGN_KA50_MAD.Controls.Add(MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL)
        MODULES_PANEL_CAMPAIGN_KA50_MAD.Controls.Add(MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL)
        MODULES_PANEL_CAMPAIGN_KA50_MAD.Controls.Add(MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MANUALS)
        MODULES_PANEL_CAMPAIGN_KA50_MAD.Controls.Add(MODULES_CAMPAIGNS_KA50_MAD_BUTTON_SHOP)
        MODULES_PANEL_CAMPAIGN_KA50_MAD.Controls.Add(MODULES_CAMPAIGNS_KA50_MAD_CHECKBOX)
        MODULES_PANEL_CAMPAIGN_KA50_MAD.Controls.Add(MODULES_CAMPAIGNS_KA50_MAD_BUTTON_STEAM)
        MODULES_PANEL_CAMPAIGN_KA50_MAD.Controls.Add(MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MAIN)
        MODULES_PANEL_CAMPAIGN_KA50_MAD.Location = New System.Drawing.Point(807, 3215)
        MODULES_PANEL_CAMPAIGN_KA50_MAD.Name = "MODULES_PANEL_CAMPAIGN_KA50_MAD"
        MODULES_PANEL_CAMPAIGN_KA50_MAD.Size = New System.Drawing.Size(195, 286)
        MODULES_PANEL_CAMPAIGN_KA50_MAD.TabIndex = 1809
        MODULES_PANEL_CAMPAIGN_KA50_MAD.Tag = "DCS, KA50, CAUCASUS, Armen, Digital"
        '
        'MODULES_CAMPAIGNS_KA50_MAD_LABEL_TITLE
        '
        MODULES_CAMPAIGNS_KA50_MAD_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_KA50_MAD_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_KA50_MAD_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Italic)
        MODULES_CAMPAIGNS_KA50_MAD_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        MODULES_CAMPAIGNS_KA50_MAD_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_KA50_MAD_LABEL_TITLE"
        MODULES_CAMPAIGNS_KA50_MAD_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        MODULES_CAMPAIGNS_KA50_MAD_LABEL_TITLE.TabIndex = 1754
        MODULES_CAMPAIGNS_KA50_MAD_LABEL_TITLE.Text = "MUTUALLY ASSURED DESTRUCTION"
        MODULES_CAMPAIGNS_KA50_MAD_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL
        '
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL"
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.TabIndex = 1582
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.TabStop = False
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL, "Install Module")
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL
        '
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL"
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.TabIndex = 1583
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.TabStop = False
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL, "Uninstall Module")
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MANUALS
        '
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
    End Sub

End Class
