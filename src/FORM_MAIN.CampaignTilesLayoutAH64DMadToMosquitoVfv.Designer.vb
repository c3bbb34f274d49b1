Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart57()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.TabIndex = 1687
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN, "DCS: Rise of the Persian Lion Part II (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_AH64D_MAD
        '
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_MAD_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.Controls.Add(Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.Location = New System.Drawing.Point(204, 2923)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.Name = "MODULES_PANEL_CAMPAIGN_AH64D_MAD"
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.TabIndex = 1750
        Me.MODULES_PANEL_CAMPAIGN_AH64D_MAD.Tag = "DCS, AH64D, GULF, StoneSky, Digital"
        '
        'MODULES_CAMPAIGNS_AH64D_MAD_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_AH64D_MAD_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_MAD_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_MAD_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_AH64D_MAD_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_AH64D_MAD_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_LABEL_TITLE.TabIndex = 1757
        Me.MODULES_CAMPAIGNS_AH64D_MAD_LABEL_TITLE.Text = "MUTUALLY ASSURED DESTRUCTION"
        Me.MODULES_CAMPAIGNS_AH64D_MAD_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.TabIndex = 1674
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.TabIndex = 1675
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.TabIndex = 1678
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.TabIndex = 1676
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.Name = "MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX"
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.TabIndex = 1673
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.TabIndex = 1677
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_AH64D
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.TabIndex = 1671
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN, "DCS: Mutually Assured Destruction (AH-64D) Campaign")
        Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F14_SAA
        '
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.Controls.Add(Me.MODULES_CAMPAIGNS_F14_SAA_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.Controls.Add(Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.Controls.Add(Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.Controls.Add(Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.Controls.Add(Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.Controls.Add(Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.Controls.Add(Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.Controls.Add(Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.Location = New System.Drawing.Point(405, 2923)
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.Name = "MODULES_PANEL_CAMPAIGN_F14_SAA"
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.TabIndex = 1749
        Me.MODULES_PANEL_CAMPAIGN_F14_SAA.Tag = "DCS, F14AB, NTTR, Reflected, Digital"
        '
        'MODULES_CAMPAIGNS_F14_SAA_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F14_SAA_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_SAA_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_SAA_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_SAA_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F14_SAA_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F14_SAA_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F14_SAA_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F14_SAA_LABEL_TITLE.TabIndex = 1754
        Me.MODULES_CAMPAIGNS_F14_SAA_LABEL_TITLE.Text = "SPEED AND ANGELS"
        Me.MODULES_CAMPAIGNS_F14_SAA_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.TabIndex = 1681
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.TabIndex = 1685
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.TabIndex = 1682
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_SAA_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.Name = "MODULES_CAMPAIGNS_F14_SAA_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.TabIndex = 1680
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_SAA_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.TabIndex = 1683
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.TabIndex = 1684
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F14AB
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.TabIndex = 1686
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN, "DCS: Speed and Angels (F-14A) Campaign")
        Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_MOS_VFV
        '
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.Controls.Add(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.Controls.Add(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.Controls.Add(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.Controls.Add(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.Controls.Add(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.Controls.Add(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.Controls.Add(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.Controls.Add(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.Location = New System.Drawing.Point(606, 2923)
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.Name = "MODULES_PANEL_CAMPAIGN_MOS_VFV"
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.TabIndex = 1802
        Me.MODULES_PANEL_CAMPAIGN_MOS_VFV.Tag = "DCS, MOSQUITO, CHANNEL, Reflected, WW2"
        '
        'MODULES_CAMPAIGNS_MOSQUITO_VFV_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_MOSQUITO_VFV_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_LABEL_TITLE.TabIndex = 1755
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_LABEL_TITLE.Text = "V FOR VICTORY"
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.TabIndex = 1681
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.TabIndex = 1685
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.TabIndex = 1682
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.Name = "MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX"
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.TabIndex = 1680
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.TabIndex = 1683
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.TabIndex = 1684
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MOSQUITOFBVI
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.TabIndex = 1686
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN, "DCS: V For Victory (Mosquito FB Mk. VI) Campaign")
        Me.MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_AV8B_TKC
        '
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_TK_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX)
    End Sub

End Class
