Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTA: las siguientes rutinas son exigidas por el Diseñador de Windows Forms
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart47()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.TabIndex = 1422
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.TabIndex = 1423
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.TabIndex = 1419
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.TabIndex = 1633
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.TabIndex = 1747
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN, "DCS: Aggressors Basic (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_BF109K4_JAG
        '
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.Controls.Add(Me.MODULES_CAMPAIGNS_BF109_JAG_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.Controls.Add(Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.Controls.Add(Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.Controls.Add(Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.Controls.Add(Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.Controls.Add(Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.Controls.Add(Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.Controls.Add(Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.Location = New System.Drawing.Point(3, 1463)
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.Name = "MODULES_PANEL_CAMPAIGN_BF109K4_JAG"
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.TabIndex = 1775
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.Tag = "DCS, BF109K4, NORMANDY, Reflected, WW2"
        '
        'MODULES_CAMPAIGNS_BF109_JAG_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_BF109_JAG_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_BF109_JAG_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_BF109_JAG_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_BF109_JAG_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_BF109_JAG_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_BF109_JAG_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_BF109_JAG_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_BF109_JAG_LABEL_TITLE.TabIndex = 1744
        Me.MODULES_CAMPAIGNS_BF109_JAG_LABEL_TITLE.Text = "JAGDFLIEGER"
        Me.MODULES_CAMPAIGNS_BF109_JAG_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.TabIndex = 1426
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.TabIndex = 1427
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.TabIndex = 1428
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.TabIndex = 1429
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.Name = "MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX"
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.TabIndex = 1425
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.TabIndex = 1634
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_BF109
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.TabIndex = 1741
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN, "DCS: Jagdflieger (BF-109K4) Campaign")
        Me.MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_UH1H_WA
        '
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WAP_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.Location = New System.Drawing.Point(204, 1463)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.Name = "MODULES_PANEL_CAMPAIGN_UH1H_WA"
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.TabIndex = 1775
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.Tag = "DCS, UH1H, CAUCASUS, LLHMD, PostWar"
        '
        'MODULES_CAMPAIGNS_UH1H_WAP_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_UH1H_WAP_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WAP_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WAP_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WAP_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_UH1H_WAP_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_UH1H_WAP_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_LABEL_TITLE.TabIndex = 1745
        Me.MODULES_CAMPAIGNS_UH1H_WAP_LABEL_TITLE.Text = "WORLDS APART"
        Me.MODULES_CAMPAIGNS_UH1H_WAP_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.TabIndex = 1432
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.TabIndex = 1433
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.TabIndex = 1434
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.TabIndex = 1435
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.Name = "MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX"
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.TabIndex = 1431
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.TabIndex = 1635
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_UH1H
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.TabIndex = 1739
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN, "DCS: Worlds Apart (UH-1H) Campaign")
        Me.MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F86F_HOY
        '
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.Controls.Add(Me.MODULES_CAMPAIGNS_F86F_HOY_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.Controls.Add(Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.Controls.Add(Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.Controls.Add(Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.Controls.Add(Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.Controls.Add(Me.MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.Controls.Add(Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.Controls.Add(Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.Location = New System.Drawing.Point(405, 1463)
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.Name = "MODULES_PANEL_CAMPAIGN_F86F_HOY"
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.TabIndex = 1775
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.Tag = "DCS, F86F, CAUCASUS, Reflected, PostWar"
        '
        'MODULES_CAMPAIGNS_F86F_HOY_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F86F_HOY_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F86F_HOY_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F86F_HOY_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F86F_HOY_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F86F_HOY_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F86F_HOY_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F86F_HOY_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F86F_HOY_LABEL_TITLE.TabIndex = 1746
        Me.MODULES_CAMPAIGNS_F86F_HOY_LABEL_TITLE.Text = "HUNTERS OVER THE YALU"
        Me.MODULES_CAMPAIGNS_F86F_HOY_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.TabIndex = 1438
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.TabIndex = 1439
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.TabIndex = 1440
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
    End Sub
End Class
