Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart30()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_NEVADA_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.Name = "MODULES_THEATER_NEVADA_BUTTON_SHOP"
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.TabIndex = 1286
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.TabStop = False
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NEVADA_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_THEATER_NEVADA_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_NEVADA_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.Name = "MODULES_THEATER_NEVADA_BUTTON_STEAM"
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.TabIndex = 1316
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.TabStop = False
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NEVADA_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_THEATER_NEVADA_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_THEATER_NEVADA
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.Name = "MODULES_THEATER_NEVADA_BUTTON_MAIN"
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.TabIndex = 1489
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.TabStop = False
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NEVADA_BUTTON_MAIN, "DCS: Nevada / NTTR Theater")
        Me.MODULES_THEATER_NEVADA_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_THEATER_NORMANDY
        '
        Me.MODULES_PANEL_THEATER_NORMANDY.Controls.Add(Me.MODULES_THEATER_NORMANDY_LABEL_TITLE)
        Me.MODULES_PANEL_THEATER_NORMANDY.Controls.Add(Me.MODULES_THEATER_NORMANDY_CHECKBOX)
        Me.MODULES_PANEL_THEATER_NORMANDY.Controls.Add(Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL)
        Me.MODULES_PANEL_THEATER_NORMANDY.Controls.Add(Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_THEATER_NORMANDY.Controls.Add(Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS)
        Me.MODULES_PANEL_THEATER_NORMANDY.Controls.Add(Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP)
        Me.MODULES_PANEL_THEATER_NORMANDY.Controls.Add(Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE)
        Me.MODULES_PANEL_THEATER_NORMANDY.Controls.Add(Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM)
        Me.MODULES_PANEL_THEATER_NORMANDY.Controls.Add(Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN)
        Me.MODULES_PANEL_THEATER_NORMANDY.Location = New System.Drawing.Point(405, 3)
        Me.MODULES_PANEL_THEATER_NORMANDY.Name = "MODULES_PANEL_THEATER_NORMANDY"
        Me.MODULES_PANEL_THEATER_NORMANDY.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_THEATER_NORMANDY.TabIndex = 1493
        Me.MODULES_PANEL_THEATER_NORMANDY.Tag = "DCS, URGA, WW2"
        '
        'MODULES_THEATER_NORMANDY_LABEL_TITLE
        '
        Me.MODULES_THEATER_NORMANDY_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NORMANDY_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NORMANDY_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NORMANDY_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_THEATER_NORMANDY_LABEL_TITLE.Name = "MODULES_THEATER_NORMANDY_LABEL_TITLE"
        Me.MODULES_THEATER_NORMANDY_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_THEATER_NORMANDY_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_THEATER_NORMANDY_LABEL_TITLE.Text = "NORMANDY / HISTORICAL"
        Me.MODULES_THEATER_NORMANDY_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_THEATER_NORMANDY_CHECKBOX
        '
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.Checked = False
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.Name = "MODULES_THEATER_NORMANDY_CHECKBOX"
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.TabIndex = 1275
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.TabStop = False
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_THEATER_NORMANDY_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NORMANDY_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_THEATER_NORMANDY_BUTTON_INSTALL
        '
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_NORMANDY_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.Name = "MODULES_THEATER_NORMANDY_BUTTON_INSTALL"
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.TabIndex = 1287
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.TabStop = False
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL, "Install Module")
        Me.MODULES_THEATER_NORMANDY_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL
        '
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.Name = "MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL"
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.TabIndex = 1288
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_NORMANDY_BUTTON_MANUALS
        '
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_NORMANDY_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.Name = "MODULES_THEATER_NORMANDY_BUTTON_MANUALS"
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.TabIndex = 1289
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.TabStop = False
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_THEATER_NORMANDY_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_NORMANDY_BUTTON_SHOP
        '
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_NORMANDY_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.Name = "MODULES_THEATER_NORMANDY_BUTTON_SHOP"
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.TabIndex = 1290
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.TabStop = False
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_THEATER_NORMANDY_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE
        '
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.Location = New System.Drawing.Point(144, 264)
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.Name = "MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE"
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.TabIndex = 1317
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.TabStop = False
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE, "Module Upgrade Steam Shop Page")
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_NORMANDY_BUTTON_STEAM
        '
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_NORMANDY_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.Name = "MODULES_THEATER_NORMANDY_BUTTON_STEAM"
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.TabIndex = 1317
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.TabStop = False
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_THEATER_NORMANDY_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_NORMANDY_BUTTON_MAIN
        '
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_THEATER_NORMANDY
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.Name = "MODULES_THEATER_NORMANDY_BUTTON_MAIN"
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.TabIndex = 1488
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.TabStop = False
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN, "DCS: Normandy (Historical) Theater")
        Me.MODULES_THEATER_NORMANDY_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_THEATER_PERSIAN_GULF
        '
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.Controls.Add(Me.MODULES_THEATER_PERSIANGULF_LABEL_TITLE)
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.Controls.Add(Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX)
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.Controls.Add(Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL)
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.Controls.Add(Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.Controls.Add(Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS)
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.Controls.Add(Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP)
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.Controls.Add(Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM)
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.Controls.Add(Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN)
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.Location = New System.Drawing.Point(606, 3)
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.Name = "MODULES_PANEL_THEATER_PERSIAN_GULF"
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.TabIndex = 1495
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.Tag = "DCS, Eagle Dynamics, Digital, MAC"
        '
        'MODULES_THEATER_PERSIANGULF_LABEL_TITLE
        '
        Me.MODULES_THEATER_PERSIANGULF_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_PERSIANGULF_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_PERSIANGULF_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_PERSIANGULF_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_THEATER_PERSIANGULF_LABEL_TITLE.Name = "MODULES_THEATER_PERSIANGULF_LABEL_TITLE"
        Me.MODULES_THEATER_PERSIANGULF_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_THEATER_PERSIANGULF_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_THEATER_PERSIANGULF_LABEL_TITLE.Text = "PERSIAN GULF"
        Me.MODULES_THEATER_PERSIANGULF_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_THEATER_PERSIAN_GULF_CHECKBOX
        '
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.Checked = False
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.Name = "MODULES_THEATER_PERSIAN_GULF_CHECKBOX"
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.TabIndex = 1276
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.TabStop = False
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL
        '
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.Name = "MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL"
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.TabIndex = 1291
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.TabStop = False
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL, "Install Module")
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL
        '
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.Name = "MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL"
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.TabIndex = 1292
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS
        '
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.Name = "MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS"
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.TabIndex = 1293
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.TabStop = False
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP
        '
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.Name = "MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP"
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.TabIndex = 1294
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.TabStop = False
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM
        '
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.Name = "MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM"
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.TabIndex = 1318
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.TabStop = False
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN
        '
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_THEATER_PERSIAN_GULF
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.Name = "MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN"
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.TabIndex = 1487
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.TabStop = False
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN, "DCS: Persian Gulf Theater")
        Me.MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_THEATER_THE_CHANNEL
        '
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.Controls.Add(Me.MODULES_THEATER_THECHANNEL_LABEL_TITLE)
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.Controls.Add(Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX)
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.Controls.Add(Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL)
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.Controls.Add(Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.Controls.Add(Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS)
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.Controls.Add(Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP)
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.Controls.Add(Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM)
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.Controls.Add(Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN)
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.Location = New System.Drawing.Point(807, 3)
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.Name = "MODULES_PANEL_THEATER_THE_CHANNEL"
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.TabIndex = 1496
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.Tag = "DCS, Eagle Dynamics, WW2"
        '
        'MODULES_THEATER_THECHANNEL_LABEL_TITLE
        '
        Me.MODULES_THEATER_THECHANNEL_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_THECHANNEL_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_THECHANNEL_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_THECHANNEL_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_THEATER_THECHANNEL_LABEL_TITLE.Name = "MODULES_THEATER_THECHANNEL_LABEL_TITLE"
        Me.MODULES_THEATER_THECHANNEL_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_THEATER_THECHANNEL_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_THEATER_THECHANNEL_LABEL_TITLE.Text = "THE CHANNEL / HISTORICAL"
        Me.MODULES_THEATER_THECHANNEL_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_THEATER_THE_CHANNEL_CHECKBOX
        '
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.Checked = False
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.Name = "MODULES_THEATER_THE_CHANNEL_CHECKBOX"
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.TabIndex = 1277
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.TabStop = False
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL
        '
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.Name = "MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL"
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.TabIndex = 1295
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.TabStop = False
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL, "Install Module")
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL
        '
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.Name = "MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL"
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.TabIndex = 1296
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS
        '
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.Name = "MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS"
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.TabIndex = 1297
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.TabStop = False
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP
        '
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
