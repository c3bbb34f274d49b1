Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart56()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.TabIndex = 1661
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_SPITFIRELFIX
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.TabIndex = 1702
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN, "DCS: Beware! Beware! (Spitfire LF Mk. IX) Campaign")
        Me.MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_JF17_MAD
        '
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_JF17_MAD_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.Location = New System.Drawing.Point(807, 2631)
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.Name = "MODULES_PANEL_CAMPAIGN_JF17_MAD"
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.TabIndex = 1753
        Me.MODULES_PANEL_CAMPAIGN_JF17_MAD.Tag = "DCS, JF17, GULF, StoneSky, Digital"
        '
        'MODULES_CAMPAIGNS_JF17_MAD_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_JF17_MAD_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_JF17_MAD_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_JF17_MAD_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.MODULES_CAMPAIGNS_JF17_MAD_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_JF17_MAD_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_JF17_MAD_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_JF17_MAD_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_JF17_MAD_LABEL_TITLE.TabIndex = 1756
        Me.MODULES_CAMPAIGNS_JF17_MAD_LABEL_TITLE.Text = "MUTUALLY ASSURED DESTRUCTION"
        Me.MODULES_CAMPAIGNS_JF17_MAD_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.TabIndex = 1594
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.TabIndex = 1595
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.TabIndex = 1596
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.TabIndex = 1597
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.Name = "MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX"
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.TabIndex = 1593
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.TabIndex = 1662
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_JF17
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.TabIndex = 1689
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN, "DCS: Mutually Assured Destruction (JF-17) Campaign")
        Me.MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18C_RODF
        '
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RODF_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.Location = New System.Drawing.Point(1008, 2631)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.Name = "MODULES_PANEL_CAMPAIGN_F18C_RODF"
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.TabIndex = 1752
        Me.MODULES_PANEL_CAMPAIGN_F18C_RODF.Tag = "DCS, F18C, SYRIA, BalticDragon, Digital"
        '
        'MODULES_CAMPAIGNS_F18C_RODF_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_RODF_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RODF_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RODF_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RODF_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_RODF_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_RODF_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_RODF_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_RODF_LABEL_TITLE.TabIndex = 1756
        Me.MODULES_CAMPAIGNS_F18C_RODF_LABEL_TITLE.Text = "RAVEN ONE : DOMINANT FURY"
        Me.MODULES_CAMPAIGNS_F18C_RODF_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.TabIndex = 1600
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.TabIndex = 1601
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.TabIndex = 1602
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.TabIndex = 1603
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.TabIndex = 1663
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.TabIndex = 1599
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.TabIndex = 1688
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN, "DCS: Raven One : Dominant Fury (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18C_ROTPL2
        '
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.Location = New System.Drawing.Point(3, 2923)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.Name = "MODULES_PANEL_CAMPAIGN_F18C_ROTPL2"
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.TabIndex = 1751
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL2.Tag = "DCS, F18C, GULF, Badger633, Digital"
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL2_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_ROTPL2_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_LABEL_TITLE.TabIndex = 1753
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_LABEL_TITLE.Text = "RISE OF THE PERSIAN LION II"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.TabIndex = 1666
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.TabIndex = 1667
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.TabIndex = 1668
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.TabIndex = 1670
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.TabIndex = 1669
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.TabIndex = 1665
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
