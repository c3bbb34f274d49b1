Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart31()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.Name = "MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP"
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.TabIndex = 1298
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.TabStop = False
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM
        '
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.Name = "MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM"
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.TabIndex = 1319
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.TabStop = False
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN
        '
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_THEATER_CHANNEL
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.Name = "MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN"
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.TabIndex = 1486
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.TabStop = False
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN, "DCS: The Channel (Historical) Theater")
        Me.MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_THEATER_SYRIA
        '
        Me.MODULES_PANEL_THEATER_SYRIA.Controls.Add(Me.MODULES_THEATER_SYRIA_LABEL_TITLE)
        Me.MODULES_PANEL_THEATER_SYRIA.Controls.Add(Me.MODULES_THEATER_SYRIA_CHECKBOX)
        Me.MODULES_PANEL_THEATER_SYRIA.Controls.Add(Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL)
        Me.MODULES_PANEL_THEATER_SYRIA.Controls.Add(Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_THEATER_SYRIA.Controls.Add(Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS)
        Me.MODULES_PANEL_THEATER_SYRIA.Controls.Add(Me.MODULES_THEATER_SYRIA_BUTTON_SHOP)
        Me.MODULES_PANEL_THEATER_SYRIA.Controls.Add(Me.MODULES_THEATER_SYRIA_BUTTON_STEAM)
        Me.MODULES_PANEL_THEATER_SYRIA.Controls.Add(Me.MODULES_THEATER_SYRIA_BUTTON_MAIN)
        Me.MODULES_PANEL_THEATER_SYRIA.Location = New System.Drawing.Point(1008, 3)
        Me.MODULES_PANEL_THEATER_SYRIA.Name = "MODULES_PANEL_THEATER_SYRIA"
        Me.MODULES_PANEL_THEATER_SYRIA.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_THEATER_SYRIA.TabIndex = 1494
        Me.MODULES_PANEL_THEATER_SYRIA.Tag = "DCS, Eagle Dynamics, Digital"
        '
        'MODULES_THEATER_SYRIA_LABEL_TITLE
        '
        Me.MODULES_THEATER_SYRIA_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SYRIA_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SYRIA_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SYRIA_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_THEATER_SYRIA_LABEL_TITLE.Name = "MODULES_THEATER_SYRIA_LABEL_TITLE"
        Me.MODULES_THEATER_SYRIA_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_THEATER_SYRIA_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_THEATER_SYRIA_LABEL_TITLE.Text = "SYRIA"
        Me.MODULES_THEATER_SYRIA_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_THEATER_SYRIA_CHECKBOX
        '
        Me.MODULES_THEATER_SYRIA_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_THEATER_SYRIA_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_THEATER_SYRIA_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_THEATER_SYRIA_CHECKBOX.Checked = False
        Me.MODULES_THEATER_SYRIA_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_THEATER_SYRIA_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_THEATER_SYRIA_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SYRIA_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_THEATER_SYRIA_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_THEATER_SYRIA_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_THEATER_SYRIA_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_THEATER_SYRIA_CHECKBOX.Name = "MODULES_THEATER_SYRIA_CHECKBOX"
        Me.MODULES_THEATER_SYRIA_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_THEATER_SYRIA_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_THEATER_SYRIA_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_THEATER_SYRIA_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_THEATER_SYRIA_CHECKBOX.TabIndex = 1278
        Me.MODULES_THEATER_SYRIA_CHECKBOX.TabStop = False
        Me.MODULES_THEATER_SYRIA_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_THEATER_SYRIA_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SYRIA_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_THEATER_SYRIA_BUTTON_INSTALL
        '
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_SYRIA_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.Name = "MODULES_THEATER_SYRIA_BUTTON_INSTALL"
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.TabIndex = 1299
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.TabStop = False
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL, "Install Module")
        Me.MODULES_THEATER_SYRIA_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_SYRIA_BUTTON_UNINSTALL
        '
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.Name = "MODULES_THEATER_SYRIA_BUTTON_UNINSTALL"
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.TabIndex = 1300
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_SYRIA_BUTTON_MANUALS
        '
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_SYRIA_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.Name = "MODULES_THEATER_SYRIA_BUTTON_MANUALS"
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.TabIndex = 1301
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.TabStop = False
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_THEATER_SYRIA_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_SYRIA_BUTTON_SHOP
        '
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_SYRIA_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.Name = "MODULES_THEATER_SYRIA_BUTTON_SHOP"
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.TabIndex = 1302
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.TabStop = False
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SYRIA_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_THEATER_SYRIA_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_SYRIA_BUTTON_STEAM
        '
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_SYRIA_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.Name = "MODULES_THEATER_SYRIA_BUTTON_STEAM"
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.TabIndex = 1320
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.TabStop = False
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SYRIA_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_THEATER_SYRIA_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_SYRIA_BUTTON_MAIN
        '
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_THEATER_SYRIA
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.Name = "MODULES_THEATER_SYRIA_BUTTON_MAIN"
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.TabIndex = 1485
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.TabStop = False
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SYRIA_BUTTON_MAIN, "DCS: Syria Theater")
        Me.MODULES_THEATER_SYRIA_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_THEATER_MARIANAS_MODERN
        '
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.Controls.Add(Me.MODULES_THEATER_MARIANAS_MODERN_LABEL_TITLE)
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.Controls.Add(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL)
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.Controls.Add(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.Controls.Add(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM)
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.Controls.Add(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS)
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.Controls.Add(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP)
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.Controls.Add(Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX)
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.Controls.Add(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN)
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.Location = New System.Drawing.Point(3, 295)
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.Name = "MODULES_PANEL_THEATER_MARIANAS_MODERN"
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.TabIndex = 1495
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.Tag = "DCS, Eagle Dynamics, Digital"
        '
        'MODULES_THEATER_MARIANAS_MODERN_LABEL_TITLE
        '
        Me.MODULES_THEATER_MARIANAS_MODERN_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_MARIANAS_MODERN_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_MARIANAS_MODERN_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_MARIANAS_MODERN_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_THEATER_MARIANAS_MODERN_LABEL_TITLE.Name = "MODULES_THEATER_MARIANAS_MODERN_LABEL_TITLE"
        Me.MODULES_THEATER_MARIANAS_MODERN_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_THEATER_MARIANAS_MODERN_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_THEATER_MARIANAS_MODERN_LABEL_TITLE.Text = "MARIANA ISLANDS / MODERN"
        Me.MODULES_THEATER_MARIANAS_MODERN_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL
        '
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.Name = "MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL"
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.TabIndex = 1307
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.TabStop = False
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL, "Install Module")
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL
        '
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.Name = "MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL"
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.TabIndex = 1308
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM
        '
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.Name = "MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM"
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.TabIndex = 1321
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.TabStop = False
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS
        '
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.Name = "MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS"
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.TabIndex = 1309
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.TabStop = False
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP
        '
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.Name = "MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP"
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.TabIndex = 1310
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.TabStop = False
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_MARIANAS_MODERN_CHECKBOX
        '
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.Checked = False
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.Name = "MODULES_THEATER_MARIANAS_MODERN_CHECKBOX"
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.TabIndex = 1304
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.TabStop = False
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_MARIANAS_MODERN_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN
        '
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_THEATER_MARIANAS
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.Name = "MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN"
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.TabIndex = 1484
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.TabStop = False
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN, "DCS: Mariana Islands (Modern) Theater")
        Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_THEATER_FALKLANDS
        '
        Me.MODULES_PANEL_THEATER_FALKLANDS.Controls.Add(Me.MODULES_THEATER_FALKLANDS_LABEL_TITLE)
        Me.MODULES_PANEL_THEATER_FALKLANDS.Controls.Add(Me.MODULES_THEATER_FALKLANDS_CHECKBOX)
        Me.MODULES_PANEL_THEATER_FALKLANDS.Controls.Add(Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL)
        Me.MODULES_PANEL_THEATER_FALKLANDS.Controls.Add(Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM)
        Me.MODULES_PANEL_THEATER_FALKLANDS.Controls.Add(Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_THEATER_FALKLANDS.Controls.Add(Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP)
        Me.MODULES_PANEL_THEATER_FALKLANDS.Controls.Add(Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS)
        Me.MODULES_PANEL_THEATER_FALKLANDS.Controls.Add(Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN)
        Me.MODULES_PANEL_THEATER_FALKLANDS.Location = New System.Drawing.Point(204, 295)
        Me.MODULES_PANEL_THEATER_FALKLANDS.Name = "MODULES_PANEL_THEATER_FALKLANDS"
        Me.MODULES_PANEL_THEATER_FALKLANDS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_THEATER_FALKLANDS.TabIndex = 1496
        Me.MODULES_PANEL_THEATER_FALKLANDS.Tag = "DCS, RazBAM, Digital"
        '
        'MODULES_THEATER_FALKLANDS_LABEL_TITLE
        '
        Me.MODULES_THEATER_FALKLANDS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_FALKLANDS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_FALKLANDS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_FALKLANDS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_THEATER_FALKLANDS_LABEL_TITLE.Name = "MODULES_THEATER_FALKLANDS_LABEL_TITLE"
        Me.MODULES_THEATER_FALKLANDS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_THEATER_FALKLANDS_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_THEATER_FALKLANDS_LABEL_TITLE.Text = "SOUTH ATLANTIC / FALKLANDS"
        Me.MODULES_THEATER_FALKLANDS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_THEATER_FALKLANDS_CHECKBOX
        '
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.Checked = False
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.Name = "MODULES_THEATER_FALKLANDS_CHECKBOX"
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.TabIndex = 1306
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.TabStop = False
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_THEATER_FALKLANDS_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_FALKLANDS_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_THEATER_FALKLANDS_BUTTON_INSTALL
        '
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.Name = "MODULES_THEATER_FALKLANDS_BUTTON_INSTALL"
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.TabIndex = 1311
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.TabStop = False
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL, "Install Module")
        Me.MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_FALKLANDS_BUTTON_STEAM
        '
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_FALKLANDS_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.Name = "MODULES_THEATER_FALKLANDS_BUTTON_STEAM"
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.TabIndex = 1322
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.TabStop = False
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_THEATER_FALKLANDS_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL
        '
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.Name = "MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL"
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.TabIndex = 1312
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_FALKLANDS_BUTTON_SHOP
        '
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_FALKLANDS_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.Name = "MODULES_THEATER_FALKLANDS_BUTTON_SHOP"
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.TabIndex = 1314
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.TabStop = False
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_THEATER_FALKLANDS_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_FALKLANDS_BUTTON_MANUALS
        '
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.Name = "MODULES_THEATER_FALKLANDS_BUTTON_MANUALS"
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.TabIndex = 1313
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.TabStop = False
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_FALKLANDS_BUTTON_MAIN
        '
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_THEATER_FALKLANDS

    End Sub
End Class
