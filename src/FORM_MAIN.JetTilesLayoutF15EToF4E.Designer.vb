Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.Name = "MODULES_JETS_F15E_BUTTON_MANUALS"
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.TabIndex = 1388
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15E_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_F15E_BUTTON_MANUALS.UseVisualStyleBackColor = False
        'MODULES_JETS_F15E_BUTTON_SHOP
        Me.MODULES_JETS_F15E_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F15E_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F15E_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F15E_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F15E_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15E_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F15E_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15E_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15E_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F15E_BUTTON_SHOP.Location = New System.Drawing.Point(98, 264)
        Me.MODULES_JETS_F15E_BUTTON_SHOP.Name = "MODULES_JETS_F15E_BUTTON_SHOP"
        Me.MODULES_JETS_F15E_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F15E_BUTTON_SHOP.TabIndex = 1389
        Me.MODULES_JETS_F15E_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_F15E_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15E_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_F15E_BUTTON_SHOP.UseVisualStyleBackColor = False
        'MODULES_JETS_F15E_BUTTON_STEAM
        Me.MODULES_JETS_F15E_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F15E_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F15E_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F15E_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F15E_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15E_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F15E_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15E_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15E_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F15E_BUTTON_STEAM.Location = New System.Drawing.Point(119, 264)
        Me.MODULES_JETS_F15E_BUTTON_STEAM.Name = "MODULES_JETS_F15E_BUTTON_STEAM"
        Me.MODULES_JETS_F15E_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F15E_BUTTON_STEAM.TabIndex = 1398
        Me.MODULES_JETS_F15E_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_F15E_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15E_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_F15E_BUTTON_STEAM.UseVisualStyleBackColor = False
        'MODULES_JETS_F15E_BUTTON_MAIN
        Me.MODULES_JETS_F15E_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_F15E_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F15E
        Me.MODULES_JETS_F15E_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_F15E_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F15E_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F15E_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F15E_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_F15E_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F15E_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_F15E_BUTTON_MAIN.Name = "MODULES_JETS_F15E_BUTTON_MAIN"
        Me.MODULES_JETS_F15E_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_F15E_BUTTON_MAIN.TabIndex = 1510
        Me.MODULES_JETS_F15E_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_F15E_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_F15E_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_F15E_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F15E_BUTTON_MAIN, "DCS: F-15E Strike Eagle")
        Me.MODULES_JETS_F15E_BUTTON_MAIN.UseVisualStyleBackColor = False
        'MODULES_PANEL_JETS_F16CM
        Me.MODULES_PANEL_JETS_F16CM.Controls.Add(Me.MODULES_JETS_F16C_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_F16CM.Controls.Add(Me.MODULES_JETS_F16C_CHECKBOX)
        Me.MODULES_PANEL_JETS_F16CM.Controls.Add(Me.MODULES_JETS_F16C_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_F16CM.Controls.Add(Me.MODULES_JETS_F16C_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_F16CM.Controls.Add(Me.MODULES_JETS_F16C_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_F16CM.Controls.Add(Me.MODULES_JETS_F16C_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_F16CM.Controls.Add(Me.MODULES_JETS_F16C_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_F16CM.Controls.Add(Me.MODULES_JETS_F16C_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_F16CM.Location = New System.Drawing.Point(606, 295)
        Me.MODULES_PANEL_JETS_F16CM.Name = "MODULES_PANEL_JETS_F16CM"
        Me.MODULES_PANEL_JETS_F16CM.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_F16CM.TabIndex = 1546
        Me.MODULES_PANEL_JETS_F16CM.Tag = "DCS, Eagle Dynamics, Multi, Digital"
        'MODULES_JETS_F16C_LABEL_TITLE
        Me.MODULES_JETS_F16C_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F16C_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F16C_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F16C_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_F16C_LABEL_TITLE.Name = "MODULES_JETS_F16C_LABEL_TITLE"
        Me.MODULES_JETS_F16C_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_F16C_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_JETS_F16C_LABEL_TITLE.Text = "DCS: F-16C VIPER"
        Me.MODULES_JETS_F16C_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'MODULES_JETS_F16C_CHECKBOX
        Me.MODULES_JETS_F16C_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_F16C_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_F16C_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_F16C_CHECKBOX.Checked = False
        Me.MODULES_JETS_F16C_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_F16C_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_F16C_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F16C_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_F16C_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_F16C_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_F16C_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_F16C_CHECKBOX.Name = "MODULES_JETS_F16C_CHECKBOX"
        Me.MODULES_JETS_F16C_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_F16C_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_F16C_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_F16C_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_F16C_CHECKBOX.TabIndex = 1273
        Me.MODULES_JETS_F16C_CHECKBOX.TabStop = False
        Me.MODULES_JETS_F16C_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_F16C_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F16C_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        'MODULES_JETS_F16C_BUTTON_INSTALL
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F16C_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.Name = "MODULES_JETS_F16C_BUTTON_INSTALL"
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.TabIndex = 1288
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F16C_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_F16C_BUTTON_INSTALL.UseVisualStyleBackColor = False
        'MODULES_JETS_F16C_BUTTON_UNINSTALL
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F16C_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.Name = "MODULES_JETS_F16C_BUTTON_UNINSTALL"
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.TabIndex = 1289
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F16C_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_F16C_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        'MODULES_JETS_F16C_BUTTON_MANUALS
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F16C_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.Name = "MODULES_JETS_F16C_BUTTON_MANUALS"
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.TabIndex = 1290
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F16C_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_F16C_BUTTON_MANUALS.UseVisualStyleBackColor = False
        'MODULES_JETS_F16C_BUTTON_SHOP
        Me.MODULES_JETS_F16C_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F16C_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F16C_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F16C_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F16C_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F16C_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F16C_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F16C_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F16C_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F16C_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_F16C_BUTTON_SHOP.Name = "MODULES_JETS_F16C_BUTTON_SHOP"
        Me.MODULES_JETS_F16C_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F16C_BUTTON_SHOP.TabIndex = 1291
        Me.MODULES_JETS_F16C_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_F16C_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F16C_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_F16C_BUTTON_SHOP.UseVisualStyleBackColor = False
        'MODULES_JETS_F16C_BUTTON_STEAM
        Me.MODULES_JETS_F16C_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F16C_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F16C_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F16C_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F16C_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F16C_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F16C_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F16C_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F16C_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F16C_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_F16C_BUTTON_STEAM.Name = "MODULES_JETS_F16C_BUTTON_STEAM"
        Me.MODULES_JETS_F16C_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F16C_BUTTON_STEAM.TabIndex = 1399
        Me.MODULES_JETS_F16C_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_F16C_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F16C_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_F16C_BUTTON_STEAM.UseVisualStyleBackColor = False
        'MODULES_JETS_F16C_BUTTON_MAIN
        Me.MODULES_JETS_F16C_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_F16C_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F16C
        Me.MODULES_JETS_F16C_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_F16C_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F16C_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F16C_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F16C_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_F16C_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F16C_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_F16C_BUTTON_MAIN.Name = "MODULES_JETS_F16C_BUTTON_MAIN"
        Me.MODULES_JETS_F16C_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_F16C_BUTTON_MAIN.TabIndex = 1511
        Me.MODULES_JETS_F16C_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_F16C_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_F16C_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_F16C_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F16C_BUTTON_MAIN, "DCS: F-16CM Viper")
        Me.MODULES_JETS_F16C_BUTTON_MAIN.UseVisualStyleBackColor = False
        'MODULES_PANEL_JETS_F18C
        Me.MODULES_PANEL_JETS_F18C.Controls.Add(Me.MODULES_JETS_FA18C_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_F18C.Controls.Add(Me.MODULES_JETS_F18C_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_F18C.Controls.Add(Me.MODULES_JETS_F18C_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_F18C.Controls.Add(Me.MODULES_JETS_F18C_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_F18C.Controls.Add(Me.MODULES_JETS_F18C_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_F18C.Controls.Add(Me.MODULES_JETS_F18C_CHECKBOX)
        Me.MODULES_PANEL_JETS_F18C.Controls.Add(Me.MODULES_JETS_F18C_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_F18C.Controls.Add(Me.MODULES_JETS_F18C_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_F18C.Location = New System.Drawing.Point(807, 295)
        Me.MODULES_PANEL_JETS_F18C.Name = "MODULES_PANEL_JETS_F18C"
        Me.MODULES_PANEL_JETS_F18C.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_F18C.TabIndex = 1545
        Me.MODULES_PANEL_JETS_F18C.Tag = "DCS, Eagle Dynamics, Multi, Digital"
        'MODULES_JETS_FA18C_LABEL_TITLE
        Me.MODULES_JETS_FA18C_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FA18C_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FA18C_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FA18C_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_FA18C_LABEL_TITLE.Name = "MODULES_JETS_FA18C_LABEL_TITLE"
        Me.MODULES_JETS_FA18C_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_FA18C_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_JETS_FA18C_LABEL_TITLE.Text = "DCS: F/A-18C HORNET"
        Me.MODULES_JETS_FA18C_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'MODULES_JETS_F18C_BUTTON_INSTALL
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F18C_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.Name = "MODULES_JETS_F18C_BUTTON_INSTALL"
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.TabIndex = 1276
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F18C_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_F18C_BUTTON_INSTALL.UseVisualStyleBackColor = False
        'MODULES_JETS_F18C_BUTTON_UNINSTALL
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F18C_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.Name = "MODULES_JETS_F18C_BUTTON_UNINSTALL"
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.TabIndex = 1277
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F18C_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_F18C_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        'MODULES_JETS_F18C_BUTTON_MANUALS
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F18C_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.Name = "MODULES_JETS_F18C_BUTTON_MANUALS"
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.TabIndex = 1278
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F18C_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_F18C_BUTTON_MANUALS.UseVisualStyleBackColor = False
        'MODULES_JETS_F18C_BUTTON_SHOP
        Me.MODULES_JETS_F18C_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F18C_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F18C_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F18C_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F18C_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F18C_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F18C_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F18C_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F18C_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F18C_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_F18C_BUTTON_SHOP.Name = "MODULES_JETS_F18C_BUTTON_SHOP"
        Me.MODULES_JETS_F18C_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F18C_BUTTON_SHOP.TabIndex = 1279
        Me.MODULES_JETS_F18C_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_F18C_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F18C_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_F18C_BUTTON_SHOP.UseVisualStyleBackColor = False
        'MODULES_JETS_F18C_CHECKBOX
        Me.MODULES_JETS_F18C_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_F18C_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_F18C_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_F18C_CHECKBOX.Checked = False
        Me.MODULES_JETS_F18C_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_F18C_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_F18C_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F18C_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_F18C_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_F18C_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_F18C_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_F18C_CHECKBOX.Name = "MODULES_JETS_F18C_CHECKBOX"
        Me.MODULES_JETS_F18C_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_F18C_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_F18C_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_F18C_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_F18C_CHECKBOX.TabIndex = 1265
        Me.MODULES_JETS_F18C_CHECKBOX.TabStop = False
        Me.MODULES_JETS_F18C_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_F18C_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F18C_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        'MODULES_JETS_F18C_BUTTON_STEAM
        Me.MODULES_JETS_F18C_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F18C_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F18C_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F18C_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F18C_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F18C_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F18C_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F18C_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F18C_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F18C_BUTTON_STEAM.Location = New System.Drawing.Point(121, 264)
        Me.MODULES_JETS_F18C_BUTTON_STEAM.Name = "MODULES_JETS_F18C_BUTTON_STEAM"
        Me.MODULES_JETS_F18C_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F18C_BUTTON_STEAM.TabIndex = 1400
        Me.MODULES_JETS_F18C_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_F18C_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F18C_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_F18C_BUTTON_STEAM.UseVisualStyleBackColor = False
        'MODULES_JETS_F18C_BUTTON_MAIN
        Me.MODULES_JETS_F18C_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_F18C_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_JETS_F18C_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_F18C_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F18C_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F18C_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F18C_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_F18C_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F18C_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_F18C_BUTTON_MAIN.Name = "MODULES_JETS_F18C_BUTTON_MAIN"
        Me.MODULES_JETS_F18C_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_F18C_BUTTON_MAIN.TabIndex = 1512
        Me.MODULES_JETS_F18C_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_F18C_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_F18C_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_F18C_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F18C_BUTTON_MAIN, "DCS: F/A-18C Hornet")
        Me.MODULES_JETS_F18C_BUTTON_MAIN.UseVisualStyleBackColor = False
        'MODULES_PANEL_JETS_F4E
        Me.MODULES_PANEL_JETS_F4E.Controls.Add(Me.MODULES_JETS_F4E_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_F4E.Controls.Add(Me.MODULES_JETS_F4E_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_F4E.Controls.Add(Me.MODULES_JETS_F4E_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_F4E.Controls.Add(Me.MODULES_JETS_F4E_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_F4E.Controls.Add(Me.MODULES_JETS_F4E_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_F4E.Controls.Add(Me.MODULES_JETS_F4E_CHECKBOX)
        Me.MODULES_PANEL_JETS_F4E.Controls.Add(Me.MODULES_JETS_F4E_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_F4E.Controls.Add(Me.MODULES_JETS_F4E_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_F4E.Location = New System.Drawing.Point(1008, 295)
        Me.MODULES_PANEL_JETS_F4E.Name = "MODULES_PANEL_JETS_F4E"
        Me.MODULES_PANEL_JETS_F4E.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_F4E.TabIndex = 1701
        Me.MODULES_PANEL_JETS_F4E.Tag = "DCS, HeatBlur, Fighter, PostWar, TESTING"
        'MODULES_JETS_F4E_LABEL_TITLE
        Me.MODULES_JETS_F4E_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F4E_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F4E_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F4E_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_F4E_LABEL_TITLE.Name = "MODULES_JETS_F4E_LABEL_TITLE"
        Me.MODULES_JETS_F4E_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_F4E_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_JETS_F4E_LABEL_TITLE.Text = "DCS: F-4E PHANTOM II"
        Me.MODULES_JETS_F4E_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'MODULES_JETS_F4E_BUTTON_INSTALL
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F4E_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.Name = "MODULES_JETS_F4E_BUTTON_INSTALL"
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.TabIndex = 1276
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F4E_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_F4E_BUTTON_INSTALL.UseVisualStyleBackColor = False
        'MODULES_JETS_F4E_BUTTON_UNINSTALL
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F4E_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.Name = "MODULES_JETS_F4E_BUTTON_UNINSTALL"
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.TabIndex = 1277
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F4E_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_F4E_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        'MODULES_JETS_F4E_BUTTON_MANUALS
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F4E_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.Name = "MODULES_JETS_F4E_BUTTON_MANUALS"
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.TabIndex = 1278
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F4E_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_F4E_BUTTON_MANUALS.UseVisualStyleBackColor = False
        'MODULES_JETS_F4E_BUTTON_SHOP
        Me.MODULES_JETS_F4E_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F4E_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F4E_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F4E_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F4E_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F4E_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F4E_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F4E_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F4E_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F4E_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_F4E_BUTTON_SHOP.Name = "MODULES_JETS_F4E_BUTTON_SHOP"
        Me.MODULES_JETS_F4E_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F4E_BUTTON_SHOP.TabIndex = 1279
        Me.MODULES_JETS_F4E_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_F4E_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F4E_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_F4E_BUTTON_SHOP.UseVisualStyleBackColor = False
        'MODULES_JETS_F4E_CHECKBOX
        Me.MODULES_JETS_F4E_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_F4E_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_F4E_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_F4E_CHECKBOX.Checked = False
        Me.MODULES_JETS_F4E_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_F4E_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_F4E_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F4E_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_F4E_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_F4E_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_F4E_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_F4E_CHECKBOX.Name = "MODULES_JETS_F4E_CHECKBOX"
        Me.MODULES_JETS_F4E_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_F4E_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_F4E_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_F4E_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_F4E_CHECKBOX.TabIndex = 1265
        Me.MODULES_JETS_F4E_CHECKBOX.TabStop = False
        Me.MODULES_JETS_F4E_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_F4E_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F4E_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        'MODULES_JETS_F4E_BUTTON_STEAM
        Me.MODULES_JETS_F4E_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_F4E_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_F4E_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_F4E_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_F4E_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F4E_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_F4E_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F4E_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F4E_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F4E_BUTTON_STEAM.Location = New System.Drawing.Point(121, 264)
        Me.MODULES_JETS_F4E_BUTTON_STEAM.Name = "MODULES_JETS_F4E_BUTTON_STEAM"
        Me.MODULES_JETS_F4E_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_F4E_BUTTON_STEAM.TabIndex = 1400
        Me.MODULES_JETS_F4E_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_F4E_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F4E_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_F4E_BUTTON_STEAM.UseVisualStyleBackColor = False
        'MODULES_JETS_F4E_BUTTON_MAIN
        Me.MODULES_JETS_F4E_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_F4E_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F4E
        Me.MODULES_JETS_F4E_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_F4E_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_F4E_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_F4E_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_F4E_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_F4E_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_F4E_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_F4E_BUTTON_MAIN.Name = "MODULES_JETS_F4E_BUTTON_MAIN"
        Me.MODULES_JETS_F4E_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_F4E_BUTTON_MAIN.TabIndex = 1512
        Me.MODULES_JETS_F4E_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_F4E_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_F4E_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_F4E_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_F4E_BUTTON_MAIN, "DCS: F-4E Phantom II")
        Me.MODULES_JETS_F4E_BUTTON_MAIN.UseVisualStyleBackColor = False
        'MODULES_PANEL_JETS_F5E
        Me.MODULES_PANEL_JETS_F5E.Controls.Add(Me.MODULES_JETS_F5E_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_F5E.Controls.Add(Me.MODULES_JETS_F5E_CHECKBOX)
        Me.MODULES_PANEL_JETS_F5E.Controls.Add(Me.MODULES_JETS_F5E_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_F5E.Controls.Add(Me.MODULES_JETS_F5E_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_F5E.Controls.Add(Me.MODULES_JETS_F5E_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_F5E.Controls.Add(Me.MODULES_JETS_F5E_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_F5E.Controls.Add(Me.MODULES_JETS_F5E_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_F5E.Controls.Add(Me.MODULES_JETS_F5E_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_F5E.Location = New System.Drawing.Point(3, 587)
        Me.MODULES_PANEL_JETS_F5E.Name = "MODULES_PANEL_JETS_F5E"
        Me.MODULES_PANEL_JETS_F5E.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_F5E.TabIndex = 1544
    End Sub

End Class
