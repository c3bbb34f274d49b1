Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        '
        'MODULES_PANEL_JETS_F5E
        '
        MODULES_PANEL_JETS_F5E.Tag = "DCS, Belsimtek, Fighter, PostWar, MAC"
        '
        'MODULES_JETS_F5E_LABEL_TITLE
        '
        MODULES_JETS_F5E_LABEL_TITLE.Cursor = Cursors.Hand
        MODULES_JETS_F5E_LABEL_TITLE.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5E_LABEL_TITLE.Font = New Font("Segoe UI", 9.0!, FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5E_LABEL_TITLE.Location = New Point(6, 244)
        MODULES_JETS_F5E_LABEL_TITLE.Name = "MODULES_JETS_F5E_LABEL_TITLE"
        MODULES_JETS_F5E_LABEL_TITLE.Size = New Size(182, 17)
        MODULES_JETS_F5E_LABEL_TITLE.TabIndex = 1700
        MODULES_JETS_F5E_LABEL_TITLE.Text = "DCS: F-5E TIGER II"
        MODULES_JETS_F5E_LABEL_TITLE.TextAlign = ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_F5E_CHECKBOX
        '
        MODULES_JETS_F5E_CHECKBOX.BackColor = Color.Transparent
        MODULES_JETS_F5E_CHECKBOX.BackgroundColor = Color.White
        MODULES_JETS_F5E_CHECKBOX.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MODULES_JETS_F5E_CHECKBOX.Checked = False
        MODULES_JETS_F5E_CHECKBOX.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MODULES_JETS_F5E_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MODULES_JETS_F5E_CHECKBOX.Cursor = Cursors.Hand
        MODULES_JETS_F5E_CHECKBOX.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MODULES_JETS_F5E_CHECKBOX.Font = New Font("Microsoft Sans Serif", 10.0!)
        MODULES_JETS_F5E_CHECKBOX.IsDerivedStyle = True
        MODULES_JETS_F5E_CHECKBOX.Location = New Point(9, 264)
        MODULES_JETS_F5E_CHECKBOX.Name = "MODULES_JETS_F5E_CHECKBOX"
        MODULES_JETS_F5E_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MODULES_JETS_F5E_CHECKBOX.Size = New Size(17, 16)
        MODULES_JETS_F5E_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        MODULES_JETS_F5E_CHECKBOX.StyleManager = STYLE_MANAGER_MAIN
        MODULES_JETS_F5E_CHECKBOX.TabIndex = 1274
        MODULES_JETS_F5E_CHECKBOX.TabStop = False
        MODULES_JETS_F5E_CHECKBOX.ThemeAuthor = "Narwin"
        MODULES_JETS_F5E_CHECKBOX.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5E_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_F5E_BUTTON_INSTALL
        '
        MODULES_JETS_F5E_BUTTON_INSTALL.BackColor = Color.White
        MODULES_JETS_F5E_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F5E_BUTTON_INSTALL.BackgroundImage"), Image)
        MODULES_JETS_F5E_BUTTON_INSTALL.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F5E_BUTTON_INSTALL.Cursor = Cursors.Hand
        MODULES_JETS_F5E_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        MODULES_JETS_F5E_BUTTON_INSTALL.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5E_BUTTON_INSTALL.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5E_BUTTON_INSTALL.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F5E_BUTTON_INSTALL.Location = New Point(32, 264)
        MODULES_JETS_F5E_BUTTON_INSTALL.Name = "MODULES_JETS_F5E_BUTTON_INSTALL"
        MODULES_JETS_F5E_BUTTON_INSTALL.Size = New Size(16, 16)
        MODULES_JETS_F5E_BUTTON_INSTALL.TabIndex = 1292
        MODULES_JETS_F5E_BUTTON_INSTALL.TabStop = False
        MODULES_JETS_F5E_BUTTON_INSTALL.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5E_BUTTON_INSTALL, "Install Module")
        MODULES_JETS_F5E_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F5E_BUTTON_UNINSTALL
        '
        MODULES_JETS_F5E_BUTTON_UNINSTALL.BackColor = Color.White
        MODULES_JETS_F5E_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F5E_BUTTON_UNINSTALL.BackgroundImage"), Image)
        MODULES_JETS_F5E_BUTTON_UNINSTALL.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F5E_BUTTON_UNINSTALL.Cursor = Cursors.Hand
        MODULES_JETS_F5E_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        MODULES_JETS_F5E_BUTTON_UNINSTALL.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5E_BUTTON_UNINSTALL.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5E_BUTTON_UNINSTALL.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F5E_BUTTON_UNINSTALL.Location = New Point(54, 264)
        MODULES_JETS_F5E_BUTTON_UNINSTALL.Name = "MODULES_JETS_F5E_BUTTON_UNINSTALL"
        MODULES_JETS_F5E_BUTTON_UNINSTALL.Size = New Size(16, 16)
        MODULES_JETS_F5E_BUTTON_UNINSTALL.TabIndex = 1293
        MODULES_JETS_F5E_BUTTON_UNINSTALL.TabStop = False
        MODULES_JETS_F5E_BUTTON_UNINSTALL.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5E_BUTTON_UNINSTALL, "Uninstall Module")
        MODULES_JETS_F5E_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F5E_BUTTON_MANUALS
        '
        MODULES_JETS_F5E_BUTTON_MANUALS.BackColor = Color.White
        MODULES_JETS_F5E_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F5E_BUTTON_MANUALS.BackgroundImage"), Image)
        MODULES_JETS_F5E_BUTTON_MANUALS.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F5E_BUTTON_MANUALS.Cursor = Cursors.Hand
        MODULES_JETS_F5E_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        MODULES_JETS_F5E_BUTTON_MANUALS.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5E_BUTTON_MANUALS.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5E_BUTTON_MANUALS.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F5E_BUTTON_MANUALS.Location = New Point(77, 264)
        MODULES_JETS_F5E_BUTTON_MANUALS.Name = "MODULES_JETS_F5E_BUTTON_MANUALS"
        MODULES_JETS_F5E_BUTTON_MANUALS.Size = New Size(16, 16)
        MODULES_JETS_F5E_BUTTON_MANUALS.TabIndex = 1294
        MODULES_JETS_F5E_BUTTON_MANUALS.TabStop = False
        MODULES_JETS_F5E_BUTTON_MANUALS.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5E_BUTTON_MANUALS, "Module Manuals")
        MODULES_JETS_F5E_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F5E_BUTTON_SHOP
        '
        MODULES_JETS_F5E_BUTTON_SHOP.BackColor = Color.White
        MODULES_JETS_F5E_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F5E_BUTTON_SHOP.BackgroundImage"), Image)
        MODULES_JETS_F5E_BUTTON_SHOP.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F5E_BUTTON_SHOP.Cursor = Cursors.Hand
        MODULES_JETS_F5E_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        MODULES_JETS_F5E_BUTTON_SHOP.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5E_BUTTON_SHOP.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5E_BUTTON_SHOP.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F5E_BUTTON_SHOP.Location = New Point(100, 264)
        MODULES_JETS_F5E_BUTTON_SHOP.Name = "MODULES_JETS_F5E_BUTTON_SHOP"
        MODULES_JETS_F5E_BUTTON_SHOP.Size = New Size(16, 16)
        MODULES_JETS_F5E_BUTTON_SHOP.TabIndex = 1295
        MODULES_JETS_F5E_BUTTON_SHOP.TabStop = False
        MODULES_JETS_F5E_BUTTON_SHOP.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5E_BUTTON_SHOP, "Module ED E-Shop Page")
        MODULES_JETS_F5E_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F5E_BUTTON_STEAM
        '
        MODULES_JETS_F5E_BUTTON_STEAM.BackColor = Color.White
        MODULES_JETS_F5E_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F5E_BUTTON_STEAM.BackgroundImage"), Image)
        MODULES_JETS_F5E_BUTTON_STEAM.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F5E_BUTTON_STEAM.Cursor = Cursors.Hand
        MODULES_JETS_F5E_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        MODULES_JETS_F5E_BUTTON_STEAM.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5E_BUTTON_STEAM.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5E_BUTTON_STEAM.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F5E_BUTTON_STEAM.Location = New Point(122, 264)
        MODULES_JETS_F5E_BUTTON_STEAM.Name = "MODULES_JETS_F5E_BUTTON_STEAM"
        MODULES_JETS_F5E_BUTTON_STEAM.Size = New Size(16, 16)
        MODULES_JETS_F5E_BUTTON_STEAM.TabIndex = 1401
        MODULES_JETS_F5E_BUTTON_STEAM.TabStop = False
        MODULES_JETS_F5E_BUTTON_STEAM.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5E_BUTTON_STEAM, "Module Steam Shop Page")
        MODULES_JETS_F5E_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F5E_BUTTON_MAIN
        '
        MODULES_JETS_F5E_BUTTON_MAIN.BackColor = SystemColors.Control
        MODULES_JETS_F5E_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F5E
        MODULES_JETS_F5E_BUTTON_MAIN.BackgroundImageLayout = ImageLayout.None
        MODULES_JETS_F5E_BUTTON_MAIN.Cursor = Cursors.Hand
        MODULES_JETS_F5E_BUTTON_MAIN.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5E_BUTTON_MAIN.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5E_BUTTON_MAIN.ForeColor = Color.Black
        MODULES_JETS_F5E_BUTTON_MAIN.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F5E_BUTTON_MAIN.Location = New Point(2, 2)
        MODULES_JETS_F5E_BUTTON_MAIN.Name = "MODULES_JETS_F5E_BUTTON_MAIN"
        MODULES_JETS_F5E_BUTTON_MAIN.Size = New Size(190, 282)
        MODULES_JETS_F5E_BUTTON_MAIN.TabIndex = 1513
        MODULES_JETS_F5E_BUTTON_MAIN.TabStop = False
        MODULES_JETS_F5E_BUTTON_MAIN.Tag = "MODULE"
        MODULES_JETS_F5E_BUTTON_MAIN.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        MODULES_JETS_F5E_BUTTON_MAIN.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5E_BUTTON_MAIN, "DCS: F-5E-3 Tiger II")
        MODULES_JETS_F5E_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_F5ERM
        '
        MODULES_PANEL_JETS_F5ERM.Controls.Add(MODULES_JETS_F5ERM_LABEL_TITLE)
        MODULES_PANEL_JETS_F5ERM.Controls.Add(MODULES_JETS_F5ERM_CHECKBOX)
        MODULES_PANEL_JETS_F5ERM.Controls.Add(MODULES_JETS_F5ERM_BUTTON_INSTALL)
        MODULES_PANEL_JETS_F5ERM.Controls.Add(MODULES_JETS_F5ERM_BUTTON_UNINSTALL)
        MODULES_PANEL_JETS_F5ERM.Controls.Add(MODULES_JETS_F5ERM_BUTTON_MANUALS)
        MODULES_PANEL_JETS_F5ERM.Controls.Add(MODULES_JETS_F5ERM_BUTTON_SHOP)
        MODULES_PANEL_JETS_F5ERM.Controls.Add(MODULES_JETS_F5ERM_BUTTON_STEAM)
        MODULES_PANEL_JETS_F5ERM.Controls.Add(MODULES_JETS_F5ERM_BUTTON_MAIN)
        MODULES_PANEL_JETS_F5ERM.Location = New Point(204, 587)
        MODULES_PANEL_JETS_F5ERM.Name = "MODULES_PANEL_JETS_F5ERM"
        MODULES_PANEL_JETS_F5ERM.Size = New Size(195, 286)
        MODULES_PANEL_JETS_F5ERM.TabIndex = 1706
        MODULES_PANEL_JETS_F5ERM.Tag = "DCS, Belsimtek, Fighter, PostWar, MAC"
        '
        'MODULES_JETS_F5ERM_LABEL_TITLE
        '
        MODULES_JETS_F5ERM_LABEL_TITLE.Cursor = Cursors.Hand
        MODULES_JETS_F5ERM_LABEL_TITLE.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5ERM_LABEL_TITLE.Font = New Font("Segoe UI", 9.0!, FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5ERM_LABEL_TITLE.Location = New Point(6, 244)
        MODULES_JETS_F5ERM_LABEL_TITLE.Name = "MODULES_JETS_F5ERM_LABEL_TITLE"
        MODULES_JETS_F5ERM_LABEL_TITLE.Size = New Size(182, 17)
        MODULES_JETS_F5ERM_LABEL_TITLE.TabIndex = 1700
        MODULES_JETS_F5ERM_LABEL_TITLE.Text = "DCS: F-5E TIGER II REMASTERED"
        MODULES_JETS_F5ERM_LABEL_TITLE.TextAlign = ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_F5ERM_CHECKBOX
        '
        MODULES_JETS_F5ERM_CHECKBOX.BackColor = Color.Transparent
        MODULES_JETS_F5ERM_CHECKBOX.BackgroundColor = Color.White
        MODULES_JETS_F5ERM_CHECKBOX.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MODULES_JETS_F5ERM_CHECKBOX.Checked = False
        MODULES_JETS_F5ERM_CHECKBOX.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MODULES_JETS_F5ERM_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MODULES_JETS_F5ERM_CHECKBOX.Cursor = Cursors.Hand
        MODULES_JETS_F5ERM_CHECKBOX.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MODULES_JETS_F5ERM_CHECKBOX.Font = New Font("Microsoft Sans Serif", 10.0!)
        MODULES_JETS_F5ERM_CHECKBOX.IsDerivedStyle = True
        MODULES_JETS_F5ERM_CHECKBOX.Location = New Point(9, 264)
        MODULES_JETS_F5ERM_CHECKBOX.Name = "MODULES_JETS_F5ERM_CHECKBOX"
        MODULES_JETS_F5ERM_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MODULES_JETS_F5ERM_CHECKBOX.Size = New Size(17, 16)
        MODULES_JETS_F5ERM_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        MODULES_JETS_F5ERM_CHECKBOX.StyleManager = STYLE_MANAGER_MAIN
        MODULES_JETS_F5ERM_CHECKBOX.TabIndex = 1274
        MODULES_JETS_F5ERM_CHECKBOX.TabStop = False
        MODULES_JETS_F5ERM_CHECKBOX.ThemeAuthor = "Narwin"
        MODULES_JETS_F5ERM_CHECKBOX.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5ERM_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_F5ERM_BUTTON_INSTALL
        '
        MODULES_JETS_F5ERM_BUTTON_INSTALL.BackColor = Color.White
        MODULES_JETS_F5ERM_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F5ERM_BUTTON_INSTALL.BackgroundImage"), Image)
        MODULES_JETS_F5ERM_BUTTON_INSTALL.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F5ERM_BUTTON_INSTALL.Cursor = Cursors.Hand
        MODULES_JETS_F5ERM_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        MODULES_JETS_F5ERM_BUTTON_INSTALL.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5ERM_BUTTON_INSTALL.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5ERM_BUTTON_INSTALL.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F5ERM_BUTTON_INSTALL.Location = New Point(32, 264)
        MODULES_JETS_F5ERM_BUTTON_INSTALL.Name = "MODULES_JETS_F5ERM_BUTTON_INSTALL"
        MODULES_JETS_F5ERM_BUTTON_INSTALL.Size = New Size(16, 16)
        MODULES_JETS_F5ERM_BUTTON_INSTALL.TabIndex = 1292
        MODULES_JETS_F5ERM_BUTTON_INSTALL.TabStop = False
        MODULES_JETS_F5ERM_BUTTON_INSTALL.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5ERM_BUTTON_INSTALL, "Install Module")
        MODULES_JETS_F5ERM_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F5ERM_BUTTON_UNINSTALL
        '
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.BackColor = Color.White
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F5ERM_BUTTON_UNINSTALL.BackgroundImage"), Image)
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.Cursor = Cursors.Hand
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.Location = New Point(54, 264)
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.Name = "MODULES_JETS_F5ERM_BUTTON_UNINSTALL"
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.Size = New Size(16, 16)
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.TabIndex = 1293
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.TabStop = False
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5ERM_BUTTON_UNINSTALL, "Uninstall Module")
        MODULES_JETS_F5ERM_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F5ERM_BUTTON_MANUALS
        '
        MODULES_JETS_F5ERM_BUTTON_MANUALS.BackColor = Color.White
        MODULES_JETS_F5ERM_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F5ERM_BUTTON_MANUALS.BackgroundImage"), Image)
        MODULES_JETS_F5ERM_BUTTON_MANUALS.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F5ERM_BUTTON_MANUALS.Cursor = Cursors.Hand
        MODULES_JETS_F5ERM_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        MODULES_JETS_F5ERM_BUTTON_MANUALS.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5ERM_BUTTON_MANUALS.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5ERM_BUTTON_MANUALS.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F5ERM_BUTTON_MANUALS.Location = New Point(77, 264)
        MODULES_JETS_F5ERM_BUTTON_MANUALS.Name = "MODULES_JETS_F5ERM_BUTTON_MANUALS"
        MODULES_JETS_F5ERM_BUTTON_MANUALS.Size = New Size(16, 16)
        MODULES_JETS_F5ERM_BUTTON_MANUALS.TabIndex = 1294
        MODULES_JETS_F5ERM_BUTTON_MANUALS.TabStop = False
        MODULES_JETS_F5ERM_BUTTON_MANUALS.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5ERM_BUTTON_MANUALS, "Module Manuals")
        MODULES_JETS_F5ERM_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F5ERM_BUTTON_SHOP
        '
        MODULES_JETS_F5ERM_BUTTON_SHOP.BackColor = Color.White
        MODULES_JETS_F5ERM_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F5ERM_BUTTON_SHOP.BackgroundImage"), Image)
        MODULES_JETS_F5ERM_BUTTON_SHOP.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F5ERM_BUTTON_SHOP.Cursor = Cursors.Hand
        MODULES_JETS_F5ERM_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        MODULES_JETS_F5ERM_BUTTON_SHOP.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5ERM_BUTTON_SHOP.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5ERM_BUTTON_SHOP.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F5ERM_BUTTON_SHOP.Location = New Point(100, 264)
        MODULES_JETS_F5ERM_BUTTON_SHOP.Name = "MODULES_JETS_F5ERM_BUTTON_SHOP"
        MODULES_JETS_F5ERM_BUTTON_SHOP.Size = New Size(16, 16)
        MODULES_JETS_F5ERM_BUTTON_SHOP.TabIndex = 1295
        MODULES_JETS_F5ERM_BUTTON_SHOP.TabStop = False
        MODULES_JETS_F5ERM_BUTTON_SHOP.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5ERM_BUTTON_SHOP, "Module ED E-Shop Page")
        MODULES_JETS_F5ERM_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F5ERM_BUTTON_STEAM
        '
        MODULES_JETS_F5ERM_BUTTON_STEAM.BackColor = Color.White
        MODULES_JETS_F5ERM_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F5ERM_BUTTON_STEAM.BackgroundImage"), Image)
        MODULES_JETS_F5ERM_BUTTON_STEAM.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F5ERM_BUTTON_STEAM.Cursor = Cursors.Hand
        MODULES_JETS_F5ERM_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        MODULES_JETS_F5ERM_BUTTON_STEAM.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5ERM_BUTTON_STEAM.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5ERM_BUTTON_STEAM.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F5ERM_BUTTON_STEAM.Location = New Point(122, 264)
        MODULES_JETS_F5ERM_BUTTON_STEAM.Name = "MODULES_JETS_F5ERM_BUTTON_STEAM"
        MODULES_JETS_F5ERM_BUTTON_STEAM.Size = New Size(16, 16)
        MODULES_JETS_F5ERM_BUTTON_STEAM.TabIndex = 1401
        MODULES_JETS_F5ERM_BUTTON_STEAM.TabStop = False
        MODULES_JETS_F5ERM_BUTTON_STEAM.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5ERM_BUTTON_STEAM, "Module Steam Shop Page")
        MODULES_JETS_F5ERM_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F5ERM_BUTTON_MAIN
        '
        MODULES_JETS_F5ERM_BUTTON_MAIN.BackColor = SystemColors.Control
        MODULES_JETS_F5ERM_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F5E
        MODULES_JETS_F5ERM_BUTTON_MAIN.BackgroundImageLayout = ImageLayout.None
        MODULES_JETS_F5ERM_BUTTON_MAIN.Cursor = Cursors.Hand
        MODULES_JETS_F5ERM_BUTTON_MAIN.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F5ERM_BUTTON_MAIN.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F5ERM_BUTTON_MAIN.ForeColor = Color.Black
        MODULES_JETS_F5ERM_BUTTON_MAIN.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F5ERM_BUTTON_MAIN.Location = New Point(2, 2)
        MODULES_JETS_F5ERM_BUTTON_MAIN.Name = "MODULES_JETS_F5ERM_BUTTON_MAIN"
        MODULES_JETS_F5ERM_BUTTON_MAIN.Size = New Size(190, 282)
        MODULES_JETS_F5ERM_BUTTON_MAIN.TabIndex = 1513
        MODULES_JETS_F5ERM_BUTTON_MAIN.TabStop = False
        MODULES_JETS_F5ERM_BUTTON_MAIN.Tag = "MODULE"
        MODULES_JETS_F5ERM_BUTTON_MAIN.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        MODULES_JETS_F5ERM_BUTTON_MAIN.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F5ERM_BUTTON_MAIN, "DCS: F-5E-3 Tiger II")
        MODULES_JETS_F5ERM_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_FCS_F5E
        '
        MODULES_PANEL_JETS_FCS_F5E.Controls.Add(MODULES_JETS_FCS_F5E_LABEL_TITLE)
        MODULES_PANEL_JETS_FCS_F5E.Controls.Add(MODULES_JETS_FCS_F5E_CHECKBOX)
        MODULES_PANEL_JETS_FCS_F5E.Controls.Add(MODULES_JETS_FCS_F5E_BUTTON_INSTALL)
        MODULES_PANEL_JETS_FCS_F5E.Controls.Add(MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL)
        MODULES_PANEL_JETS_FCS_F5E.Controls.Add(MODULES_JETS_FCS_F5E_BUTTON_MANUALS)
        MODULES_PANEL_JETS_FCS_F5E.Controls.Add(MODULES_JETS_FCS_F5E_BUTTON_SHOP)
        MODULES_PANEL_JETS_FCS_F5E.Controls.Add(MODULES_JETS_FCS_F5E_BUTTON_STEAM)
        MODULES_PANEL_JETS_FCS_F5E.Controls.Add(MODULES_JETS_FCS_F5E_BUTTON_MAIN)
        MODULES_PANEL_JETS_FCS_F5E.Location = New Point(405, 587)
        MODULES_PANEL_JETS_FCS_F5E.Name = "MODULES_PANEL_JETS_FCS_F5E"
        MODULES_PANEL_JETS_FCS_F5E.Size = New Size(195, 286)
        MODULES_PANEL_JETS_FCS_F5E.TabIndex = 1703
        MODULES_PANEL_JETS_FCS_F5E.Tag = "FCS, Belsimtek, Fighter, PostWar"
        '
        'MODULES_JETS_FCS_F5E_LABEL_TITLE
        '
        MODULES_JETS_FCS_F5E_LABEL_TITLE.Cursor = Cursors.Hand
        MODULES_JETS_FCS_F5E_LABEL_TITLE.FlatStyle = FlatStyle.Flat
        MODULES_JETS_FCS_F5E_LABEL_TITLE.Font = New Font("Segoe UI", 9.0!, FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_FCS_F5E_LABEL_TITLE.Location = New Point(6, 244)
        MODULES_JETS_FCS_F5E_LABEL_TITLE.Name = "MODULES_JETS_FCS_F5E_LABEL_TITLE"
        MODULES_JETS_FCS_F5E_LABEL_TITLE.Size = New Size(182, 17)
        MODULES_JETS_FCS_F5E_LABEL_TITLE.TabIndex = 1700
        MODULES_JETS_FCS_F5E_LABEL_TITLE.Text = "FCS: F-5E TIGER II"
        MODULES_JETS_FCS_F5E_LABEL_TITLE.TextAlign = ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_FCS_F5E_CHECKBOX
        '
        MODULES_JETS_FCS_F5E_CHECKBOX.BackColor = Color.Transparent
        MODULES_JETS_FCS_F5E_CHECKBOX.BackgroundColor = Color.White
        MODULES_JETS_FCS_F5E_CHECKBOX.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MODULES_JETS_FCS_F5E_CHECKBOX.Checked = False
        MODULES_JETS_FCS_F5E_CHECKBOX.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MODULES_JETS_FCS_F5E_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MODULES_JETS_FCS_F5E_CHECKBOX.Cursor = Cursors.Hand
        MODULES_JETS_FCS_F5E_CHECKBOX.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MODULES_JETS_FCS_F5E_CHECKBOX.Font = New Font("Microsoft Sans Serif", 10.0!)
        MODULES_JETS_FCS_F5E_CHECKBOX.IsDerivedStyle = True
        MODULES_JETS_FCS_F5E_CHECKBOX.Location = New Point(9, 264)
        MODULES_JETS_FCS_F5E_CHECKBOX.Name = "MODULES_JETS_FCS_F5E_CHECKBOX"
        MODULES_JETS_FCS_F5E_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MODULES_JETS_FCS_F5E_CHECKBOX.Size = New Size(17, 16)
        MODULES_JETS_FCS_F5E_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        MODULES_JETS_FCS_F5E_CHECKBOX.StyleManager = STYLE_MANAGER_MAIN
        MODULES_JETS_FCS_F5E_CHECKBOX.TabIndex = 1274
        MODULES_JETS_FCS_F5E_CHECKBOX.TabStop = False
        MODULES_JETS_FCS_F5E_CHECKBOX.ThemeAuthor = "Narwin"
        MODULES_JETS_FCS_F5E_CHECKBOX.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_FCS_F5E_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_FCS_F5E_BUTTON_INSTALL
        '
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.BackColor = Color.White
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_F5E_BUTTON_INSTALL.BackgroundImage"), Image)
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.Cursor = Cursors.Hand
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.FlatStyle = FlatStyle.Flat
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.Location = New Point(32, 264)
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.Name = "MODULES_JETS_FCS_F5E_BUTTON_INSTALL"
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.Size = New Size(16, 16)
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.TabIndex = 1292
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.TabStop = False
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_FCS_F5E_BUTTON_INSTALL, "Install Module")
        MODULES_JETS_FCS_F5E_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL
        '
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.BackColor = Color.White
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.BackgroundImage"), Image)
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.Cursor = Cursors.Hand
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.FlatStyle = FlatStyle.Flat
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.Location = New Point(54, 264)
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.Name = "MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL"
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.Size = New Size(16, 16)
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.TabIndex = 1293
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.TabStop = False
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL, "Uninstall Module")
        MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FCS_F5E_BUTTON_MANUALS
        '
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.BackColor = Color.White
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_F5E_BUTTON_MANUALS.BackgroundImage"), Image)
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.Cursor = Cursors.Hand
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.FlatStyle = FlatStyle.Flat
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.Location = New Point(77, 264)
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.Name = "MODULES_JETS_FCS_F5E_BUTTON_MANUALS"
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.Size = New Size(16, 16)
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.TabIndex = 1294
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.TabStop = False
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_FCS_F5E_BUTTON_MANUALS, "Module Manuals")
        MODULES_JETS_FCS_F5E_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FCS_F5E_BUTTON_SHOP
        '
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.BackColor = Color.White
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_F5E_BUTTON_SHOP.BackgroundImage"), Image)
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.Cursor = Cursors.Hand
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.FlatStyle = FlatStyle.Flat
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.Location = New Point(100, 264)
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.Name = "MODULES_JETS_FCS_F5E_BUTTON_SHOP"
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.Size = New Size(16, 16)
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.TabIndex = 1295
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.TabStop = False
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_FCS_F5E_BUTTON_SHOP, "Module ED E-Shop Page")
        MODULES_JETS_FCS_F5E_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FCS_F5E_BUTTON_STEAM
        '
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.BackColor = Color.White
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_F5E_BUTTON_STEAM.BackgroundImage"), Image)
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.Cursor = Cursors.Hand
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.FlatStyle = FlatStyle.Flat
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.Location = New Point(122, 264)
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.Name = "MODULES_JETS_FCS_F5E_BUTTON_STEAM"
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.Size = New Size(16, 16)
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.TabIndex = 1401
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.TabStop = False
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_FCS_F5E_BUTTON_STEAM, "Module Steam Shop Page")
        MODULES_JETS_FCS_F5E_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FCS_F5E_BUTTON_MAIN
        '
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.BackColor = SystemColors.Control
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F5E
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.BackgroundImageLayout = ImageLayout.None
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.Cursor = Cursors.Hand
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.FlatStyle = FlatStyle.Flat
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.ForeColor = Color.Black
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.Location = New Point(2, 2)
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.Name = "MODULES_JETS_FCS_F5E_BUTTON_MAIN"
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.Size = New Size(190, 282)
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.TabIndex = 1513
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.TabStop = False
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.Tag = "MODULE"
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_FCS_F5E_BUTTON_MAIN, "DCS: F-5E-3 Tiger II")
        MODULES_JETS_FCS_F5E_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_F86F
        '
        MODULES_PANEL_JETS_F86F.Controls.Add(MODULES_JETS_F86F_LABEL_TITLE)
        MODULES_PANEL_JETS_F86F.Controls.Add(MODULES_JETS_F86F_CHECKBOX)
        MODULES_PANEL_JETS_F86F.Controls.Add(MODULES_JETS_F86F_BUTTON_INSTALL)
        MODULES_PANEL_JETS_F86F.Controls.Add(MODULES_JETS_F86F_BUTTON_UNINSTALL)
        MODULES_PANEL_JETS_F86F.Controls.Add(MODULES_JETS_F86F_BUTTON_MANUALS)
        MODULES_PANEL_JETS_F86F.Controls.Add(MODULES_JETS_F86F_BUTTON_SHOP)
        MODULES_PANEL_JETS_F86F.Controls.Add(MODULES_JETS_F86F_BUTTON_STEAM)
        MODULES_PANEL_JETS_F86F.Controls.Add(MODULES_JETS_F86F_BUTTON_MAIN)
        MODULES_PANEL_JETS_F86F.Location = New Point(606, 587)
        MODULES_PANEL_JETS_F86F.Name = "MODULES_PANEL_JETS_F86F"
        MODULES_PANEL_JETS_F86F.Size = New Size(195, 286)
        MODULES_PANEL_JETS_F86F.TabIndex = 1543
        MODULES_PANEL_JETS_F86F.Tag = "DCS, Belsimtek, Fighter, PostWar, MAC"
        '
        'MODULES_JETS_F86F_LABEL_TITLE
        '
        MODULES_JETS_F86F_LABEL_TITLE.Cursor = Cursors.Hand
        MODULES_JETS_F86F_LABEL_TITLE.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F86F_LABEL_TITLE.Font = New Font("Segoe UI", 9.0!, FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F86F_LABEL_TITLE.Location = New Point(6, 244)
        MODULES_JETS_F86F_LABEL_TITLE.Name = "MODULES_JETS_F86F_LABEL_TITLE"
        MODULES_JETS_F86F_LABEL_TITLE.Size = New Size(182, 17)
        MODULES_JETS_F86F_LABEL_TITLE.TabIndex = 1701
        MODULES_JETS_F86F_LABEL_TITLE.Text = "DCS: F-86F SABRE"
        MODULES_JETS_F86F_LABEL_TITLE.TextAlign = ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_F86F_CHECKBOX
        '
        MODULES_JETS_F86F_CHECKBOX.BackColor = Color.Transparent
        MODULES_JETS_F86F_CHECKBOX.BackgroundColor = Color.White
        MODULES_JETS_F86F_CHECKBOX.BorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MODULES_JETS_F86F_CHECKBOX.Checked = False
        MODULES_JETS_F86F_CHECKBOX.CheckSignColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MODULES_JETS_F86F_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MODULES_JETS_F86F_CHECKBOX.Cursor = Cursors.Hand
        MODULES_JETS_F86F_CHECKBOX.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MODULES_JETS_F86F_CHECKBOX.Font = New Font("Microsoft Sans Serif", 10.0!)
        MODULES_JETS_F86F_CHECKBOX.IsDerivedStyle = True
        MODULES_JETS_F86F_CHECKBOX.Location = New Point(9, 264)
        MODULES_JETS_F86F_CHECKBOX.Name = "MODULES_JETS_F86F_CHECKBOX"
        MODULES_JETS_F86F_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MODULES_JETS_F86F_CHECKBOX.Size = New Size(17, 16)
        MODULES_JETS_F86F_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        MODULES_JETS_F86F_CHECKBOX.StyleManager = STYLE_MANAGER_MAIN
        MODULES_JETS_F86F_CHECKBOX.TabIndex = 1275
        MODULES_JETS_F86F_CHECKBOX.TabStop = False
        MODULES_JETS_F86F_CHECKBOX.ThemeAuthor = "Narwin"
        MODULES_JETS_F86F_CHECKBOX.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F86F_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_F86F_BUTTON_INSTALL
        '
        MODULES_JETS_F86F_BUTTON_INSTALL.BackColor = Color.White
        MODULES_JETS_F86F_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F86F_BUTTON_INSTALL.BackgroundImage"), Image)
        MODULES_JETS_F86F_BUTTON_INSTALL.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F86F_BUTTON_INSTALL.Cursor = Cursors.Hand
        MODULES_JETS_F86F_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        MODULES_JETS_F86F_BUTTON_INSTALL.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F86F_BUTTON_INSTALL.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F86F_BUTTON_INSTALL.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F86F_BUTTON_INSTALL.Location = New Point(32, 264)
        MODULES_JETS_F86F_BUTTON_INSTALL.Name = "MODULES_JETS_F86F_BUTTON_INSTALL"
        MODULES_JETS_F86F_BUTTON_INSTALL.Size = New Size(16, 16)
        MODULES_JETS_F86F_BUTTON_INSTALL.TabIndex = 1296
        MODULES_JETS_F86F_BUTTON_INSTALL.TabStop = False
        MODULES_JETS_F86F_BUTTON_INSTALL.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F86F_BUTTON_INSTALL, "Install Module")
        MODULES_JETS_F86F_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F86F_BUTTON_UNINSTALL
        '
        MODULES_JETS_F86F_BUTTON_UNINSTALL.BackColor = Color.White
        MODULES_JETS_F86F_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F86F_BUTTON_UNINSTALL.BackgroundImage"), Image)
        MODULES_JETS_F86F_BUTTON_UNINSTALL.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F86F_BUTTON_UNINSTALL.Cursor = Cursors.Hand
        MODULES_JETS_F86F_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        MODULES_JETS_F86F_BUTTON_UNINSTALL.FlatStyle = FlatStyle.Flat
        MODULES_JETS_F86F_BUTTON_UNINSTALL.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULES_JETS_F86F_BUTTON_UNINSTALL.ImageAlign = ContentAlignment.MiddleRight
        MODULES_JETS_F86F_BUTTON_UNINSTALL.Location = New Point(54, 264)
        MODULES_JETS_F86F_BUTTON_UNINSTALL.Name = "MODULES_JETS_F86F_BUTTON_UNINSTALL"
        MODULES_JETS_F86F_BUTTON_UNINSTALL.Size = New Size(16, 16)
        MODULES_JETS_F86F_BUTTON_UNINSTALL.TabIndex = 1297
        MODULES_JETS_F86F_BUTTON_UNINSTALL.TabStop = False
        MODULES_JETS_F86F_BUTTON_UNINSTALL.TextAlign = ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_JETS_F86F_BUTTON_UNINSTALL, "Uninstall Module")
        MODULES_JETS_F86F_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F86F_BUTTON_MANUALS
        '
        MODULES_JETS_F86F_BUTTON_MANUALS.BackColor = Color.White
        MODULES_JETS_F86F_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F86F_BUTTON_MANUALS.BackgroundImage"), Image)
        MODULES_JETS_F86F_BUTTON_MANUALS.BackgroundImageLayout = ImageLayout.Stretch
        MODULES_JETS_F86F_BUTTON_MANUALS.Cursor = Cursors.Hand
        MODULES_JETS_F86F_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
    End Sub

End Class
