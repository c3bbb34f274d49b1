Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart45()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.TabIndex = 1385
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.TabIndex = 1386
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.TabIndex = 1387
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.Name = "MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX"
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.TabIndex = 1383
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.TabIndex = 1627
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_AIRCRAFT_MIRAGE2000
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.TabIndex = 1717
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN, "DCS: Red Flag 16-2 (Mirage 2000C) Campaign")
        Me.MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_MULTI_MOTH
        '
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MOTH_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.Controls.Add(Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.Location = New System.Drawing.Point(3, 1171)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.Name = "MODULES_PANEL_CAMPAIGN_MULTI_MOTH"
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.TabIndex = 1779
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.Tag = "DCS, MULTI02, CAUCASUS, StoneSky, Digital"
        '
        'MODULES_CAMPAIGNS_DUAL_MOTH_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_DUAL_MOTH_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MOTH_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MOTH_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MOTH_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_DUAL_MOTH_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_DUAL_MOTH_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_DUAL_MOTH_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_DUAL_MOTH_LABEL_TITLE.TabIndex = 1743
        Me.MODULES_CAMPAIGNS_DUAL_MOTH_LABEL_TITLE.Text = "MEMORY OF THE HERO"
        Me.MODULES_CAMPAIGNS_DUAL_MOTH_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.TabIndex = 1390
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.TabIndex = 1391
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.TabIndex = 1392
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.TabIndex = 1393
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.Name = "MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX"
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.TabIndex = 1389
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.TabIndex = 1628
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_AIRCRAFT_MULTI_02
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.TabIndex = 1742
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN, "DCS: Memory of the Hero (MI-8MTV2 or KA-50) Campaign")
        Me.MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_SPIT_TBS
        '
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_TBS_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.Location = New System.Drawing.Point(204, 1171)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.Name = "MODULES_PANEL_CAMPAIGN_SPIT_TBS"
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.TabIndex = 1779
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.Tag = "DCS, SPIT, NORMANDY, Reflected, WW2"
        '
        'MODULES_CAMPAIGNS_SPIT_TBS_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_SPIT_TBS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_TBS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_TBS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_TBS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_SPIT_TBS_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_SPIT_TBS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_LABEL_TITLE.TabIndex = 1744
        Me.MODULES_CAMPAIGNS_SPIT_TBS_LABEL_TITLE.Text = "THE BIG SHOW"
        Me.MODULES_CAMPAIGNS_SPIT_TBS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.TabIndex = 1396
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.TabIndex = 1397
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.TabIndex = 1398
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.TabIndex = 1399
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.Name = "MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX"
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.TabIndex = 1395
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.TabIndex = 1629
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_AIRCRAFT_SPITFIRELFIX
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.TabIndex = 1743
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN, "DCS: The Big Show (Spitfire LF Mk. IX) Campaign")
        Me.MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_CAR_FLG
        '
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.Controls.Add(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.Controls.Add(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.Controls.Add(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.Controls.Add(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.Controls.Add(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.Controls.Add(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.Controls.Add(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.Controls.Add(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.Location = New System.Drawing.Point(405, 1171)
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.Name = "MODULES_PANEL_CAMPAIGN_CAR_FLG"
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.TabIndex = 1778
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.Tag = "DCS, COMARMS, CAUCASUS, Eagle Dynamics, Digital"
        '
        'MODULES_CAMPAIGNS_COMBINEDARMS_FLG_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_COMBINEDARMS_FLG_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_LABEL_TITLE.TabIndex = 1745
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_LABEL_TITLE.Text = "FRONTLINES GEORGIA"
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.TabIndex = 1402
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL"
    End Sub

End Class
