Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_PANEL_JETS_C101.Controls.Add(Me.MODULES_JETS_C101_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_C101.Controls.Add(Me.MODULES_JETS_C101_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_C101.Controls.Add(Me.MODULES_JETS_C101_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_C101.Location = New System.Drawing.Point(1008, 3)
        Me.MODULES_PANEL_JETS_C101.Name = "MODULES_PANEL_JETS_C101"
        Me.MODULES_PANEL_JETS_C101.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_C101.TabIndex = 1550
        Me.MODULES_PANEL_JETS_C101.Tag = "DCS, AvioDev, LT-ATK, Digital"
        '
        'MODULES_JETS_C101_LABEL_TITLE
        '
        Me.MODULES_JETS_C101_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_C101_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_C101_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_C101_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_C101_LABEL_TITLE.Name = "MODULES_JETS_C101_LABEL_TITLE"
        Me.MODULES_JETS_C101_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_C101_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_JETS_C101_LABEL_TITLE.Text = "DCS: C-101CC/EB AVIOJET"
        Me.MODULES_JETS_C101_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_C101_CHECKBOX
        '
        Me.MODULES_JETS_C101_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_C101_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_C101_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_C101_CHECKBOX.Checked = False
        Me.MODULES_JETS_C101_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_C101_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_C101_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_C101_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_C101_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_C101_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_C101_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_C101_CHECKBOX.Name = "MODULES_JETS_C101_CHECKBOX"
        Me.MODULES_JETS_C101_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_C101_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_C101_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_C101_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_C101_CHECKBOX.TabIndex = 1239
        Me.MODULES_JETS_C101_CHECKBOX.TabStop = False
        Me.MODULES_JETS_C101_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_C101_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_C101_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_C101_BUTTON_INSTALL
        '
        Me.MODULES_JETS_C101_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_C101_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_C101_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_C101_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_C101_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_C101_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_C101_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_C101_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_C101_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_C101_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_C101_BUTTON_INSTALL.Name = "MODULES_JETS_C101_BUTTON_INSTALL"
        Me.MODULES_JETS_C101_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_C101_BUTTON_INSTALL.TabIndex = 1260
        Me.MODULES_JETS_C101_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_C101_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_C101_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_C101_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_C101_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_C101_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.Name = "MODULES_JETS_C101_BUTTON_UNINSTALL"
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.TabIndex = 1261
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_C101_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_C101_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_C101_BUTTON_MANUALS
        '
        Me.MODULES_JETS_C101_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_C101_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_C101_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_C101_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_C101_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_C101_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_C101_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_C101_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_C101_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_C101_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_C101_BUTTON_MANUALS.Name = "MODULES_JETS_C101_BUTTON_MANUALS"
        Me.MODULES_JETS_C101_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_C101_BUTTON_MANUALS.TabIndex = 1262
        Me.MODULES_JETS_C101_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_C101_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_C101_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_C101_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_C101_BUTTON_SHOP
        '
        Me.MODULES_JETS_C101_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_C101_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_C101_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_C101_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_C101_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_C101_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_C101_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_C101_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_C101_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_C101_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_C101_BUTTON_SHOP.Name = "MODULES_JETS_C101_BUTTON_SHOP"
        Me.MODULES_JETS_C101_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_C101_BUTTON_SHOP.TabIndex = 1263
        Me.MODULES_JETS_C101_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_C101_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_C101_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_C101_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_C101_BUTTON_STEAM
        '
        Me.MODULES_JETS_C101_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_C101_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_C101_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_C101_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_C101_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_C101_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_C101_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_C101_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_C101_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_C101_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_C101_BUTTON_STEAM.Name = "MODULES_JETS_C101_BUTTON_STEAM"
        Me.MODULES_JETS_C101_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_C101_BUTTON_STEAM.TabIndex = 1395
        Me.MODULES_JETS_C101_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_C101_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_C101_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_C101_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_C101_BUTTON_MAIN
        '
        Me.MODULES_JETS_C101_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_C101_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_C101
        Me.MODULES_JETS_C101_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_C101_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_C101_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_C101_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MODULES_JETS_C101_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_C101_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_C101_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_C101_BUTTON_MAIN.Name = "MODULES_JETS_C101_BUTTON_MAIN"
        Me.MODULES_JETS_C101_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_C101_BUTTON_MAIN.TabIndex = 1507
        Me.MODULES_JETS_C101_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_C101_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_C101_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_C101_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_C101_BUTTON_MAIN, "DCS: C-101CC AvioJet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: C-101EB AvioJet")
        Me.MODULES_JETS_C101_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_F14AB
        '
        Me.MODULES_PANEL_JETS_F14AB.Controls.Add(Me.MODULES_JETS_F14_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_F14AB.Controls.Add(Me.MODULES_JETS_F14_CHECKBOX)
        Me.MODULES_PANEL_JETS_F14AB.Controls.Add(Me.MODULES_JETS_F14_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_F14AB.Controls.Add(Me.MODULES_JETS_F14_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_F14AB.Controls.Add(Me.MODULES_JETS_F14_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_F14AB.Controls.Add(Me.MODULES_JETS_F14_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_F14AB.Controls.Add(Me.MODULES_JETS_F14_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_F14AB.Controls.Add(Me.MODULES_JETS_F14_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_F14AB.Location = New System.Drawing.Point(3, 295)
        Me.MODULES_PANEL_JETS_F14AB.Name = "MODULES_PANEL_JETS_F14AB"
        Me.MODULES_PANEL_JETS_F14AB.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_F14AB.TabIndex = 1549
        Me.MODULES_PANEL_JETS_F14AB.Tag = "DCS, HeatBlur, Fighter, Digital"
        '
        'MODULES_JETS_F14_LABEL_TITLE
        '
        Me.MODULES_JETS_F14_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F14_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F14_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F14_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_F14_LABEL_TITLE.Name = "MODULES_JETS_F14_LABEL_TITLE"
        Me.MODULES_JETS_F14_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_F14_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_JETS_F14_LABEL_TITLE.Text = "DCS: F-14 TOMCAT"
        Me.MODULES_JETS_F14_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_F14_CHECKBOX
        '
        Me.MODULES_JETS_F14_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_F14_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_F14_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_F14_CHECKBOX.Checked = False
        Me.MODULES_JETS_F14_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_F14_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_F14_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F14_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_F14_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_F14_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_F14_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_F14_CHECKBOX.Name = "MODULES_JETS_F14_CHECKBOX"
        Me.MODULES_JETS_F14_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_F14_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_F14_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_F14_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_F14_CHECKBOX.TabIndex = 1271
        Me.MODULES_JETS_F14_CHECKBOX.TabStop = False
        Me.MODULES_JETS_F14_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_F14_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F14_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_F14_BUTTON_INSTALL
        '
        Me.MODULES_JETS_F14_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F14_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F14_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F14_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F14_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F14_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F14_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F14_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F14_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F14_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_F14_BUTTON_INSTALL.Name = "MODULES_JETS_F14_BUTTON_INSTALL"
        Me.MODULES_JETS_F14_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F14_BUTTON_INSTALL.TabIndex = 1280
        Me.MODULES_JETS_F14_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_F14_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F14_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_F14_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F14_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F14_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.Name = "MODULES_JETS_F14_BUTTON_UNINSTALL"
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.TabIndex = 1281
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F14_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_F14_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F14_BUTTON_MANUALS
        '
        Me.MODULES_JETS_F14_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F14_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F14_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F14_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F14_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F14_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F14_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F14_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F14_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F14_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_F14_BUTTON_MANUALS.Name = "MODULES_JETS_F14_BUTTON_MANUALS"
        Me.MODULES_JETS_F14_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F14_BUTTON_MANUALS.TabIndex = 1282
        Me.MODULES_JETS_F14_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_F14_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F14_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_F14_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F14_BUTTON_SHOP
        '
        Me.MODULES_JETS_F14_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F14_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F14_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F14_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F14_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F14_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F14_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F14_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F14_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F14_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_F14_BUTTON_SHOP.Name = "MODULES_JETS_F14_BUTTON_SHOP"
        Me.MODULES_JETS_F14_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F14_BUTTON_SHOP.TabIndex = 1283
        Me.MODULES_JETS_F14_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_F14_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F14_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_F14_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F14_BUTTON_STEAM
        '
        Me.MODULES_JETS_F14_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F14_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F14_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F14_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F14_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F14_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F14_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F14_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F14_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F14_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_F14_BUTTON_STEAM.Name = "MODULES_JETS_F14_BUTTON_STEAM"
        Me.MODULES_JETS_F14_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F14_BUTTON_STEAM.TabIndex = 1396
        Me.MODULES_JETS_F14_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_F14_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F14_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_F14_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F14_BUTTON_MAIN
        '
        Me.MODULES_JETS_F14_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_F14_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F14AB
        Me.MODULES_JETS_F14_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_F14_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F14_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F14_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F14_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_F14_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F14_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_F14_BUTTON_MAIN.Name = "MODULES_JETS_F14_BUTTON_MAIN"
        Me.MODULES_JETS_F14_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_F14_BUTTON_MAIN.TabIndex = 1508
        Me.MODULES_JETS_F14_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_F14_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_F14_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_F14_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F14_BUTTON_MAIN, "DCS: F-14A-135-GR Tomcat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: F-14B-150-GR Tomcat")
        Me.MODULES_JETS_F14_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_F15C
        '
        Me.MODULES_PANEL_JETS_F15C.Controls.Add(Me.MODULES_JETS_F15C_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_F15C.Controls.Add(Me.MODULES_JETS_F15C_CHECKBOX)
        Me.MODULES_PANEL_JETS_F15C.Controls.Add(Me.MODULES_JETS_F15C_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_F15C.Controls.Add(Me.MODULES_JETS_F15C_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_F15C.Controls.Add(Me.MODULES_JETS_F15C_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_F15C.Controls.Add(Me.MODULES_JETS_F15C_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_F15C.Controls.Add(Me.MODULES_JETS_F15C_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_F15C.Controls.Add(Me.MODULES_JETS_F15C_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_F15C.Location = New System.Drawing.Point(204, 295)
        Me.MODULES_PANEL_JETS_F15C.Name = "MODULES_PANEL_JETS_F15C"
        Me.MODULES_PANEL_JETS_F15C.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_F15C.TabIndex = 1548
        Me.MODULES_PANEL_JETS_F15C.Tag = "FC3, Eagle Dynamics, Fighter, Digital, MAC"
        '
        'MODULES_JETS_F15C_LABEL_TITLE
        '
        Me.MODULES_JETS_F15C_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15C_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15C_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15C_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_F15C_LABEL_TITLE.Name = "MODULES_JETS_F15C_LABEL_TITLE"
        Me.MODULES_JETS_F15C_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_F15C_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_JETS_F15C_LABEL_TITLE.Text = "FCS: F-15C EAGLE"
        Me.MODULES_JETS_F15C_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_F15C_CHECKBOX
        '
        Me.MODULES_JETS_F15C_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_F15C_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_F15C_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_F15C_CHECKBOX.Checked = False
        Me.MODULES_JETS_F15C_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_F15C_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_F15C_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15C_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_F15C_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_F15C_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_F15C_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_F15C_CHECKBOX.Name = "MODULES_JETS_F15C_CHECKBOX"
        Me.MODULES_JETS_F15C_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_F15C_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_F15C_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_F15C_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_F15C_CHECKBOX.TabIndex = 1272
        Me.MODULES_JETS_F15C_CHECKBOX.TabStop = False
        Me.MODULES_JETS_F15C_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_F15C_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15C_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_F15C_BUTTON_INSTALL
        '
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F15C_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.Name = "MODULES_JETS_F15C_BUTTON_INSTALL"
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.TabIndex = 1284
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15C_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_F15C_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F15C_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F15C_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.Name = "MODULES_JETS_F15C_BUTTON_UNINSTALL"
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.TabIndex = 1285
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15C_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_F15C_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F15C_BUTTON_MANUALS
        '
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F15C_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.Name = "MODULES_JETS_F15C_BUTTON_MANUALS"
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.TabIndex = 1286
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15C_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_F15C_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F15C_BUTTON_SHOP
        '
        Me.MODULES_JETS_F15C_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F15C_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F15C_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F15C_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F15C_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15C_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F15C_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15C_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15C_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F15C_BUTTON_SHOP.Location = New System.Drawing.Point(98, 264)
        Me.MODULES_JETS_F15C_BUTTON_SHOP.Name = "MODULES_JETS_F15C_BUTTON_SHOP"
        Me.MODULES_JETS_F15C_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F15C_BUTTON_SHOP.TabIndex = 1287
        Me.MODULES_JETS_F15C_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_F15C_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15C_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_F15C_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F15C_BUTTON_STEAM
        '
        Me.MODULES_JETS_F15C_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F15C_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F15C_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F15C_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F15C_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15C_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F15C_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15C_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15C_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F15C_BUTTON_STEAM.Location = New System.Drawing.Point(120, 264)
        Me.MODULES_JETS_F15C_BUTTON_STEAM.Name = "MODULES_JETS_F15C_BUTTON_STEAM"
        Me.MODULES_JETS_F15C_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F15C_BUTTON_STEAM.TabIndex = 1397
        Me.MODULES_JETS_F15C_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_F15C_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15C_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_F15C_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F15C_BUTTON_MAIN
        '
        Me.MODULES_JETS_F15C_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_F15C_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F15C
        Me.MODULES_JETS_F15C_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_F15C_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15C_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15C_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15C_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_F15C_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F15C_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_F15C_BUTTON_MAIN.Name = "MODULES_JETS_F15C_BUTTON_MAIN"
        Me.MODULES_JETS_F15C_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_F15C_BUTTON_MAIN.TabIndex = 1509
        Me.MODULES_JETS_F15C_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_F15C_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_F15C_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_F15C_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15C_BUTTON_MAIN, "FC3: F-15C Eagle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Included in Flaming Cliffs III Module)")
        Me.MODULES_JETS_F15C_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_F15E
        '
        Me.MODULES_PANEL_JETS_F15E.Controls.Add(Me.MODULES_JETS_F15E_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_F15E.Controls.Add(Me.MODULES_JETS_F15E_CHECKBOX)
        Me.MODULES_PANEL_JETS_F15E.Controls.Add(Me.MODULES_JETS_F15E_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_F15E.Controls.Add(Me.MODULES_JETS_F15E_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_F15E.Controls.Add(Me.MODULES_JETS_F15E_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_F15E.Controls.Add(Me.MODULES_JETS_F15E_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_F15E.Controls.Add(Me.MODULES_JETS_F15E_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_F15E.Controls.Add(Me.MODULES_JETS_F15E_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_F15E.Location = New System.Drawing.Point(405, 295)
        Me.MODULES_PANEL_JETS_F15E.Name = "MODULES_PANEL_JETS_F15E"
        Me.MODULES_PANEL_JETS_F15E.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_F15E.TabIndex = 1547
        Me.MODULES_PANEL_JETS_F15E.Tag = "DCS, RazBAM, Multi, Digital"
        '
        'MODULES_JETS_F15E_LABEL_TITLE
        '
        Me.MODULES_JETS_F15E_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15E_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15E_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15E_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_F15E_LABEL_TITLE.Name = "MODULES_JETS_F15E_LABEL_TITLE"
        Me.MODULES_JETS_F15E_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_F15E_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_JETS_F15E_LABEL_TITLE.Text = "DCS: F-15E STRIKE EAGLE"
        Me.MODULES_JETS_F15E_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_F15E_CHECKBOX
        '
        Me.MODULES_JETS_F15E_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_F15E_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_F15E_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_F15E_CHECKBOX.Checked = False
        Me.MODULES_JETS_F15E_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_F15E_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_F15E_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15E_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_F15E_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_F15E_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_F15E_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_F15E_CHECKBOX.Name = "MODULES_JETS_F15E_CHECKBOX"
        Me.MODULES_JETS_F15E_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_F15E_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_F15E_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_F15E_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_F15E_CHECKBOX.TabIndex = 1385
        Me.MODULES_JETS_F15E_CHECKBOX.TabStop = False
        Me.MODULES_JETS_F15E_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_F15E_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15E_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_F15E_BUTTON_INSTALL
        '
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F15E_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.Name = "MODULES_JETS_F15E_BUTTON_INSTALL"
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.TabIndex = 1386
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15E_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_F15E_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F15E_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F15E_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.Name = "MODULES_JETS_F15E_BUTTON_UNINSTALL"
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.TabIndex = 1387
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15E_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_F15E_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_F15E_BUTTON_MANUALS
        '
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F15E_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
    End Sub

End Class
