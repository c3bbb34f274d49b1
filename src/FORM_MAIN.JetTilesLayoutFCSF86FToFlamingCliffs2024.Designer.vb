Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_JETS_F86F_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F86F_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F86F_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F86F_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_F86F_BUTTON_MANUALS.Name = "MODULES_JETS_F86F_BUTTON_MANUALS"
        Me.MODULES_JETS_F86F_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F86F_BUTTON_MANUALS.TabIndex = 1298
        Me.MODULES_JETS_F86F_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_F86F_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F86F_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_F86F_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F86F_BUTTON_SHOP
        '
        Me.MODULES_JETS_F86F_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F86F_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F86F_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F86F_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F86F_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F86F_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F86F_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F86F_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F86F_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F86F_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_F86F_BUTTON_SHOP.Name = "MODULES_JETS_F86F_BUTTON_SHOP"
        Me.MODULES_JETS_F86F_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F86F_BUTTON_SHOP.TabIndex = 1299
        Me.MODULES_JETS_F86F_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_F86F_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F86F_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_F86F_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F86F_BUTTON_STEAM
        '
        Me.MODULES_JETS_F86F_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F86F_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F86F_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F86F_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F86F_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F86F_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F86F_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F86F_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F86F_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F86F_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_F86F_BUTTON_STEAM.Name = "MODULES_JETS_F86F_BUTTON_STEAM"
        Me.MODULES_JETS_F86F_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F86F_BUTTON_STEAM.TabIndex = 1402
        Me.MODULES_JETS_F86F_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_F86F_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F86F_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_F86F_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F86F_BUTTON_MAIN
        '
        Me.MODULES_JETS_F86F_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_F86F_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F86F
        Me.MODULES_JETS_F86F_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_F86F_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F86F_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F86F_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F86F_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_F86F_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F86F_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_F86F_BUTTON_MAIN.Name = "MODULES_JETS_F86F_BUTTON_MAIN"
        Me.MODULES_JETS_F86F_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_F86F_BUTTON_MAIN.TabIndex = 1514
        Me.MODULES_JETS_F86F_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_F86F_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_F86F_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_F86F_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F86F_BUTTON_MAIN, "DCS: F-86F-30 Sabre")
        Me.MODULES_JETS_F86F_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_FCS_F86F
        '
        Me.MODULES_PANEL_JETS_FCS_F86F.Controls.Add(Me.MODULES_JETS_FCS_F86F_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_FCS_F86F.Controls.Add(Me.MODULES_JETS_FCS_F86F_CHECKBOX)
        Me.MODULES_PANEL_JETS_FCS_F86F.Controls.Add(Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_FCS_F86F.Controls.Add(Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_FCS_F86F.Controls.Add(Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_FCS_F86F.Controls.Add(Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_FCS_F86F.Controls.Add(Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_FCS_F86F.Controls.Add(Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_FCS_F86F.Location = New System.Drawing.Point(807, 587)
        Me.MODULES_PANEL_JETS_FCS_F86F.Name = "MODULES_PANEL_JETS_FCS_F86F"
        Me.MODULES_PANEL_JETS_FCS_F86F.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_FCS_F86F.TabIndex = 1702
        Me.MODULES_PANEL_JETS_FCS_F86F.Tag = "FCS, Belsimtek, Fighter, PostWar, MAC"
        '
        'MODULES_JETS_FCS_F86F_LABEL_TITLE
        '
        Me.MODULES_JETS_FCS_F86F_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_F86F_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_F86F_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_F86F_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_FCS_F86F_LABEL_TITLE.Name = "MODULES_JETS_FCS_F86F_LABEL_TITLE"
        Me.MODULES_JETS_FCS_F86F_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_FCS_F86F_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_FCS_F86F_LABEL_TITLE.Text = "FCS: F-86F SABRE"
        Me.MODULES_JETS_FCS_F86F_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_FCS_F86F_CHECKBOX
        '
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.Checked = False
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.Name = "MODULES_JETS_FCS_F86F_CHECKBOX"
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.TabIndex = 1275
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.TabStop = False
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_FCS_F86F_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_F86F_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_FCS_F86F_BUTTON_INSTALL
        '
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_F86F_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.Name = "MODULES_JETS_FCS_F86F_BUTTON_INSTALL"
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.TabIndex = 1296
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_FCS_F86F_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.Name = "MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL"
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.TabIndex = 1297
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FCS_F86F_BUTTON_MANUALS
        '
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_F86F_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.Name = "MODULES_JETS_FCS_F86F_BUTTON_MANUALS"
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.TabIndex = 1298
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_FCS_F86F_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FCS_F86F_BUTTON_SHOP
        '
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_F86F_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.Name = "MODULES_JETS_FCS_F86F_BUTTON_SHOP"
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.TabIndex = 1299
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_FCS_F86F_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FCS_F86F_BUTTON_STEAM
        '
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_F86F_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.Name = "MODULES_JETS_FCS_F86F_BUTTON_STEAM"
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.TabIndex = 1402
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_FCS_F86F_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FCS_F86F_BUTTON_MAIN
        '
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F86F
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.Name = "MODULES_JETS_FCS_F86F_BUTTON_MAIN"
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.TabIndex = 1514
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN, "DCS: F-86F-30 Sabre")
        Me.MODULES_JETS_FCS_F86F_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_FLAMINGCLIFFS
        '
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.Location = New System.Drawing.Point(1008, 587)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.Name = "MODULES_PANEL_JETS_FLAMINGCLIFFS"
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.TabIndex = 1542
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.Tag = "FC3, Eagle Dynamics, Fighter, PostWar, MAC"
        '
        'MODULES_JETS_FLAMINGCLIFFS_LABEL_TITLE
        '
        Me.MODULES_JETS_FLAMINGCLIFFS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_FLAMINGCLIFFS_LABEL_TITLE.Name = "MODULES_JETS_FLAMINGCLIFFS_LABEL_TITLE"
        Me.MODULES_JETS_FLAMINGCLIFFS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_FLAMINGCLIFFS_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_FLAMINGCLIFFS_LABEL_TITLE.Text = "FCS: FLAMING CLIFFS III"
        Me.MODULES_JETS_FLAMINGCLIFFS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL
        '
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.Name = "MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL"
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.TabIndex = 1312
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.Name = "MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL"
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.TabIndex = 1313
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS
        '
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.Name = "MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS"
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.TabIndex = 1314
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP
        '
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.Name = "MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP"
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.TabIndex = 1315
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FLAMINGCLIFFS_CHECKBOX
        '
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.Checked = False
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.Name = "MODULES_JETS_FLAMINGCLIFFS_CHECKBOX"
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.TabIndex = 1301
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM
        '
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.Location = New System.Drawing.Point(121, 264)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.Name = "MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM"
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.TabIndex = 1403
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN
        '
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_FC3
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.Name = "MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN"
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.TabIndex = 1515
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN, resources.GetString("MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.ToolTip"))
        Me.MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_FLAMINGCLIFFS2024
        '
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS2024_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.Controls.Add(Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.Location = New System.Drawing.Point(3, 879)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.Name = "MODULES_PANEL_JETS_FLAMINGCLIFFS2024"
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.TabIndex = 1705
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.Tag = "FC3, Eagle Dynamics, Fighter, PostWar, MAC"
        '
        'MODULES_JETS_FLAMINGCLIFFS2024_LABEL_TITLE
        '
        Me.MODULES_JETS_FLAMINGCLIFFS2024_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS2024_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS2024_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS2024_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_LABEL_TITLE.Name = "MODULES_JETS_FLAMINGCLIFFS2024_LABEL_TITLE"
        Me.MODULES_JETS_FLAMINGCLIFFS2024_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_FLAMINGCLIFFS2024_LABEL_TITLE.Text = "FCS: FLAMING CLIFFS 2024"
        Me.MODULES_JETS_FLAMINGCLIFFS2024_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL
        '
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.Name = "MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL"
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.TabIndex = 1312
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.Name = "MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL"
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.TabIndex = 1313
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS
        '
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.Name = "MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS"
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.TabIndex = 1314
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP
        '
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.Name = "MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP"
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.TabIndex = 1315
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX
        '
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.Checked = False
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.Name = "MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX"
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.TabIndex = 1301
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM
        '
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
