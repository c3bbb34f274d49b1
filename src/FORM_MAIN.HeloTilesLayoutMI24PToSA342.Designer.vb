Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart28()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.Name = "MODULES_ROTARYWING_MI24P_BUTTON_INSTALL"
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.TabIndex = 1176
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.TabStop = False
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL, "Install Module")
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.Name = "MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL"
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.TabIndex = 1177
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_MI24P_BUTTON_MANUALS
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.Name = "MODULES_ROTARYWING_MI24P_BUTTON_MANUALS"
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.TabIndex = 1178
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.TabStop = False
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_MI24P_BUTTON_STEAM
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_MI24P_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.Name = "MODULES_ROTARYWING_MI24P_BUTTON_STEAM"
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.TabIndex = 1201
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.TabStop = False
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_MI24P_BUTTON_SHOP
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_MI24P_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.Name = "MODULES_ROTARYWING_MI24P_BUTTON_SHOP"
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.TabIndex = 1179
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.TabStop = False
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_MI24P_BUTTON_MAIN
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MI24P
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.Name = "MODULES_ROTARYWING_MI24P_BUTTON_MAIN"
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.TabIndex = 1487
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.TabStop = False
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN, "DCS: Mi-24P Hind")
        Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN.UseVisualStyleBackColor = True
        'MODULES_PANEL_HELICOPTERS_MI8MTV2
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.Controls.Add(Me.MODULES_ROTARYWING_MI8MTV2_LABEL_TITLE)
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.Controls.Add(Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX)
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.Controls.Add(Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL)
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.Controls.Add(Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.Controls.Add(Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM)
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.Controls.Add(Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS)
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.Controls.Add(Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP)
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.Controls.Add(Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN)
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.Location = New System.Drawing.Point(1008, 3)
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.Name = "MODULES_PANEL_HELICOPTERS_MI8MTV2"
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.TabIndex = 1495
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.Tag = "DCS, Belsimtek, Gunship, PostWar"
        'MODULES_ROTARYWING_MI8MTV2_LABEL_TITLE
        Me.MODULES_ROTARYWING_MI8MTV2_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI8MTV2_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI8MTV2_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI8MTV2_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_ROTARYWING_MI8MTV2_LABEL_TITLE.Name = "MODULES_ROTARYWING_MI8MTV2_LABEL_TITLE"
        Me.MODULES_ROTARYWING_MI8MTV2_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_ROTARYWING_MI8MTV2_LABEL_TITLE.TabIndex = 1698
        Me.MODULES_ROTARYWING_MI8MTV2_LABEL_TITLE.Text = "DCS: MI-8MTV2 HIP"
        Me.MODULES_ROTARYWING_MI8MTV2_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'MODULES_ROTARYWING_MI8MTV2_CHECKBOX
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.Checked = False
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.Name = "MODULES_ROTARYWING_MI8MTV2_CHECKBOX"
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.TabIndex = 546
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.TabStop = False
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI8MTV2_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        'MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.Name = "MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL"
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.TabIndex = 1180
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.TabStop = False
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL, "Install Module")
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.Name = "MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL"
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.TabIndex = 1181
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.Name = "MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM"
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.TabIndex = 1202
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.TabStop = False
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.Name = "MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS"
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.TabIndex = 1182
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.TabStop = False
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.Name = "MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP"
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.TabIndex = 1183
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.TabStop = False
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MI8MTV2
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.Name = "MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN"
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.TabIndex = 1486
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.TabStop = False
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN, "DCS: Mi-8MTV2 Hip")
        Me.MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.UseVisualStyleBackColor = True
        'MODULES_PANEL_HELICOPTERS_OH58D
        Me.MODULES_PANEL_HELICOPTERS_OH58D.Controls.Add(Me.MODULES_ROTARYWING_OH58D_LABEL_TITLE)
        Me.MODULES_PANEL_HELICOPTERS_OH58D.Controls.Add(Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL)
        Me.MODULES_PANEL_HELICOPTERS_OH58D.Controls.Add(Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_HELICOPTERS_OH58D.Controls.Add(Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS)
        Me.MODULES_PANEL_HELICOPTERS_OH58D.Controls.Add(Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP)
        Me.MODULES_PANEL_HELICOPTERS_OH58D.Controls.Add(Me.MODULES_ROTARYWING_OH58D_CHECKBOX)
        Me.MODULES_PANEL_HELICOPTERS_OH58D.Controls.Add(Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM)
        Me.MODULES_PANEL_HELICOPTERS_OH58D.Controls.Add(Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN)
        Me.MODULES_PANEL_HELICOPTERS_OH58D.Location = New System.Drawing.Point(3, 295)
        Me.MODULES_PANEL_HELICOPTERS_OH58D.Name = "MODULES_PANEL_HELICOPTERS_OH58D"
        Me.MODULES_PANEL_HELICOPTERS_OH58D.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_HELICOPTERS_OH58D.TabIndex = 1496
        Me.MODULES_PANEL_HELICOPTERS_OH58D.Tag = "DCS, Polychop, Scout, Digital, TESTING"
        'MODULES_ROTARYWING_OH58D_LABEL_TITLE
        Me.MODULES_ROTARYWING_OH58D_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_OH58D_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_OH58D_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_OH58D_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_ROTARYWING_OH58D_LABEL_TITLE.Name = "MODULES_ROTARYWING_OH58D_LABEL_TITLE"
        Me.MODULES_ROTARYWING_OH58D_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_ROTARYWING_OH58D_LABEL_TITLE.TabIndex = 1698
        Me.MODULES_ROTARYWING_OH58D_LABEL_TITLE.Text = "DCS: OH-58D KIOWA"
        Me.MODULES_ROTARYWING_OH58D_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'MODULES_ROTARYWING_OH58D_BUTTON_INSTALL
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.Name = "MODULES_ROTARYWING_OH58D_BUTTON_INSTALL"
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.TabIndex = 1168
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.TabStop = False
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL, "Install Module")
        Me.MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.Name = "MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL"
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.TabIndex = 1169
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_OH58D_BUTTON_MANUALS
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.Name = "MODULES_ROTARYWING_OH58D_BUTTON_MANUALS"
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.TabIndex = 1170
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.TabStop = False
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_OH58D_BUTTON_SHOP
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_OH58D_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.Name = "MODULES_ROTARYWING_OH58D_BUTTON_SHOP"
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.TabIndex = 1171
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.TabStop = False
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_ROTARYWING_OH58D_BUTTON_SHOP.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_OH58D_CHECKBOX
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.Checked = False
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.Name = "MODULES_ROTARYWING_OH58D_CHECKBOX"
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.TabIndex = 506
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.TabStop = False
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_ROTARYWING_OH58D_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_OH58D_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        'MODULES_ROTARYWING_OH58D_BUTTON_STEAM
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_OH58D_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.Name = "MODULES_ROTARYWING_OH58D_BUTTON_STEAM"
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.TabIndex = 1198
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.TabStop = False
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_ROTARYWING_OH58D_BUTTON_STEAM.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_OH58D_BUTTON_MAIN
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_OH58D
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.Name = "MODULES_ROTARYWING_OH58D_BUTTON_MAIN"
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.TabIndex = 1490
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.TabStop = False
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN, "DCS: OH-58D Kiowa")
        Me.MODULES_ROTARYWING_OH58D_BUTTON_MAIN.UseVisualStyleBackColor = True
        'MODULES_PANEL_HELICOPTERS_SA342
        Me.MODULES_PANEL_HELICOPTERS_SA342.Controls.Add(Me.MODULES_ROTARYWING_SA342_LABEL_TITLE)
        Me.MODULES_PANEL_HELICOPTERS_SA342.Controls.Add(Me.MODULES_ROTARYWING_SA342_CHECKBOX)
        Me.MODULES_PANEL_HELICOPTERS_SA342.Controls.Add(Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM)
        Me.MODULES_PANEL_HELICOPTERS_SA342.Controls.Add(Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL)
        Me.MODULES_PANEL_HELICOPTERS_SA342.Controls.Add(Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP)
        Me.MODULES_PANEL_HELICOPTERS_SA342.Controls.Add(Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_HELICOPTERS_SA342.Controls.Add(Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS)
        Me.MODULES_PANEL_HELICOPTERS_SA342.Controls.Add(Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN)
        Me.MODULES_PANEL_HELICOPTERS_SA342.Location = New System.Drawing.Point(204, 295)
        Me.MODULES_PANEL_HELICOPTERS_SA342.Name = "MODULES_PANEL_HELICOPTERS_SA342"
        Me.MODULES_PANEL_HELICOPTERS_SA342.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_HELICOPTERS_SA342.TabIndex = 1495
        Me.MODULES_PANEL_HELICOPTERS_SA342.Tag = "DCS, Polychop, Scout, PostWar"
        'MODULES_ROTARYWING_SA342_LABEL_TITLE
        Me.MODULES_ROTARYWING_SA342_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_SA342_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_SA342_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_SA342_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_ROTARYWING_SA342_LABEL_TITLE.Name = "MODULES_ROTARYWING_SA342_LABEL_TITLE"
        Me.MODULES_ROTARYWING_SA342_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_ROTARYWING_SA342_LABEL_TITLE.TabIndex = 1698
        Me.MODULES_ROTARYWING_SA342_LABEL_TITLE.Text = "DCS: SA-342L/M GAZELLE"
        Me.MODULES_ROTARYWING_SA342_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'MODULES_ROTARYWING_SA342_CHECKBOX
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.Checked = False
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.Name = "MODULES_ROTARYWING_SA342_CHECKBOX"
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.TabIndex = 551
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.TabStop = False
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_ROTARYWING_SA342_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_SA342_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        'MODULES_ROTARYWING_SA342_BUTTON_STEAM
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_SA342_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.Name = "MODULES_ROTARYWING_SA342_BUTTON_STEAM"
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.TabIndex = 1203
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.TabStop = False
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_ROTARYWING_SA342_BUTTON_STEAM.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_SA342_BUTTON_INSTALL
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_SA342_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.Name = "MODULES_ROTARYWING_SA342_BUTTON_INSTALL"
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.TabIndex = 1184
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.TabStop = False
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL, "Install Module")
        Me.MODULES_ROTARYWING_SA342_BUTTON_INSTALL.UseVisualStyleBackColor = False
        'MODULES_ROTARYWING_SA342_BUTTON_SHOP
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_SA342_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
    End Sub

End Class
