Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart43()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.Location = New System.Drawing.Point(1008, 587)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.Name = "MODULES_PANEL_CAMPAIGN_SPIT_OEP"
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.TabIndex = 1784
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.Tag = "DCS, SPIT, NORMANDY, BW, WW2"
        '
        'MODULES_CAMPAIGNS_SPIT_OEP_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_SPIT_OEP_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_OEP_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_OEP_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_OEP_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_SPIT_OEP_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_SPIT_OEP_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_LABEL_TITLE.TabIndex = 1712
        Me.MODULES_CAMPAIGNS_SPIT_OEP_LABEL_TITLE.Text = "OPERATION EPSOM"
        Me.MODULES_CAMPAIGNS_SPIT_OEP_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.TabIndex = 1348
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.TabIndex = 1349
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.TabIndex = 1350
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.TabIndex = 1351
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.Name = "MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX"
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.TabIndex = 1347
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.TabIndex = 1621
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_SPITFIRELFIX
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.TabIndex = 1711
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN, "DCS: Operation Epsom (Spitfire LF Mk. IX) Campaign")
        Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F15C_TGW
        '
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_TGW_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.Controls.Add(Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.Location = New System.Drawing.Point(3, 879)
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.Name = "MODULES_PANEL_CAMPAIGN_F15C_TGW"
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.TabIndex = 1783
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.Tag = "FC3, F15C, CAUCASUS, BalticDragon, Digital"
        '
        'MODULES_CAMPAIGNS_F15C_TGW_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F15C_TGW_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_TGW_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_TGW_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_TGW_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F15C_TGW_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F15C_TGW_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F15C_TGW_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F15C_TGW_LABEL_TITLE.TabIndex = 1713
        Me.MODULES_CAMPAIGNS_F15C_TGW_LABEL_TITLE.Text = "THE GEORGIAN WAR"
        Me.MODULES_CAMPAIGNS_F15C_TGW_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.TabIndex = 1354
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.TabIndex = 1355
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.TabIndex = 1356
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.TabIndex = 1357
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.Name = "MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.TabIndex = 1353
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.TabIndex = 1622
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F15C
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.TabIndex = 1712
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN, "DCS: The Georgian War (F-15C) Campaign")
        Me.MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_P51D_CHRN
        '
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_CHRN_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.Controls.Add(Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.Location = New System.Drawing.Point(204, 879)
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.Name = "MODULES_PANEL_CAMPAIGN_P51D_CHRN"
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.TabIndex = 1782
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.Tag = "DCS, P51D, NORMANDY, BW, WW2"
        '
        'MODULES_CAMPAIGNS_P51D_CHRN_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_P51D_CHRN_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_CHRN_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_CHRN_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_CHRN_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_P51D_CHRN_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_P51D_CHRN_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_LABEL_TITLE.TabIndex = 1714
        Me.MODULES_CAMPAIGNS_P51D_CHRN_LABEL_TITLE.Text = "CHARNWOOD"
        Me.MODULES_CAMPAIGNS_P51D_CHRN_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.Location = New System.Drawing.Point(33, 264)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.TabIndex = 1360
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.Location = New System.Drawing.Point(55, 264)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.TabIndex = 1361
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.Location = New System.Drawing.Point(78, 264)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.TabIndex = 1362
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.Location = New System.Drawing.Point(101, 264)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.TabIndex = 1363
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.Location = New System.Drawing.Point(10, 264)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.Name = "MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX"
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.TabIndex = 1359
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.Location = New System.Drawing.Point(123, 264)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.TabIndex = 1623
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_P51D
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.TabIndex = 1713
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN, "DCS: Operation Charnwood (P-51D) Campaign")
        Me.MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_AJS_RF162
        '
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_AJS37_RF162_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.Controls.Add(Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.Location = New System.Drawing.Point(405, 879)
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.Name = "MODULES_PANEL_CAMPAIGN_AJS_RF162"
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.TabIndex = 1780
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.Tag = "DCS, AJS37, NTTR, BW, Digital"
        '
        'MODULES_CAMPAIGNS_AJS37_RF162_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_AJS37_RF162_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AJS37_RF162_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AJS37_RF162_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AJS37_RF162_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_AJS37_RF162_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_AJS37_RF162_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_AJS37_RF162_LABEL_TITLE.TabIndex = 1715
        Me.MODULES_CAMPAIGNS_AJS37_RF162_LABEL_TITLE.Text = "RED FLAG 16-2"
        Me.MODULES_CAMPAIGNS_AJS37_RF162_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
    End Sub

End Class
