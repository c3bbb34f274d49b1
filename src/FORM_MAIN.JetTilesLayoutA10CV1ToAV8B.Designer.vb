Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'Modifications to this Procedure can be done using the Windows Form Designer.  
    'Do not modify using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.Name = "MODULES_JETS_A10CV1_BUTTON_MANUALS"
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.TabIndex = 1246
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV1_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10CV1_BUTTON_SHOP
        '
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10CV1_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.Name = "MODULES_JETS_A10CV1_BUTTON_SHOP"
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.TabIndex = 1247
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV1_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_A10CV1_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10CV1_BUTTON_STEAM
        '
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10CV1_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.Name = "MODULES_JETS_A10CV1_BUTTON_STEAM"
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.TabIndex = 1391
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV1_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_A10CV1_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10CV1_BUTTON_MAIN
        '
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10CV1
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.Name = "MODULES_JETS_A10CV1_BUTTON_MAIN"
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.TabIndex = 1503
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV1_BUTTON_MAIN, resources.GetString("MODULES_JETS_A10CV1_BUTTON_MAIN.ToolTip"))
        Me.MODULES_JETS_A10CV1_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_A10CV2
        '
        Me.MODULES_PANEL_JETS_A10CV2.Controls.Add(Me.MODULES_JETS_A10CV2_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_A10CV2.Controls.Add(Me.MODULES_JETS_A10CV2_CHECKBOX)
        Me.MODULES_PANEL_JETS_A10CV2.Controls.Add(Me.MODULES_JETS_A10CV2_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_A10CV2.Controls.Add(Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_A10CV2.Controls.Add(Me.MODULES_JETS_A10CV2_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_A10CV2.Controls.Add(Me.MODULES_JETS_A10CV2_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_A10CV2.Controls.Add(Me.MODULES_JETS_A10CV2_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_A10CV2.Controls.Add(Me.MODULES_JETS_A10CV2_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_A10CV2.Location = New System.Drawing.Point(405, 3)
        Me.MODULES_PANEL_JETS_A10CV2.Name = "MODULES_PANEL_JETS_A10CV2"
        Me.MODULES_PANEL_JETS_A10CV2.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_A10CV2.TabIndex = 1553
        Me.MODULES_PANEL_JETS_A10CV2.Tag = "DCS, Eagle Dynamics, Attack, Digital"
        '
        'MODULES_JETS_A10CV2_LABEL_TITLE
        '
        Me.MODULES_JETS_A10CV2_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV2_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV2_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10CV2_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_A10CV2_LABEL_TITLE.Name = "MODULES_JETS_A10CV2_LABEL_TITLE"
        Me.MODULES_JETS_A10CV2_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_A10CV2_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_JETS_A10CV2_LABEL_TITLE.Text = "DCS: A-10C TANK KILLER (2020)"
        Me.MODULES_JETS_A10CV2_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_A10CV2_CHECKBOX
        '
        Me.MODULES_JETS_A10CV2_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_A10CV2_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10CV2_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_A10CV2_CHECKBOX.Checked = False
        Me.MODULES_JETS_A10CV2_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_A10CV2_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_A10CV2_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV2_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_A10CV2_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_A10CV2_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_A10CV2_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_A10CV2_CHECKBOX.Name = "MODULES_JETS_A10CV2_CHECKBOX"
        Me.MODULES_JETS_A10CV2_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_A10CV2_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_A10CV2_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_A10CV2_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_A10CV2_CHECKBOX.TabIndex = 1236
        Me.MODULES_JETS_A10CV2_CHECKBOX.TabStop = False
        Me.MODULES_JETS_A10CV2_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_A10CV2_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV2_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_A10CV2_BUTTON_INSTALL
        '
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10CV2_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.Name = "MODULES_JETS_A10CV2_BUTTON_INSTALL"
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.TabIndex = 1248
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV2_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_A10CV2_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10CV2_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10CV2_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.Name = "MODULES_JETS_A10CV2_BUTTON_UNINSTALL"
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.TabIndex = 1249
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_A10CV2_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10CV2_BUTTON_MANUALS
        '
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10CV2_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.Name = "MODULES_JETS_A10CV2_BUTTON_MANUALS"
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.TabIndex = 1250
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV2_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_A10CV2_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10CV2_BUTTON_SHOP
        '
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10CV2_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.Location = New System.Drawing.Point(98, 264)
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.Name = "MODULES_JETS_A10CV2_BUTTON_SHOP"
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.TabIndex = 1251
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV2_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_A10CV2_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10CV2_BUTTON_STEAM
        '
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10CV2_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.Location = New System.Drawing.Point(120, 264)
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.Name = "MODULES_JETS_A10CV2_BUTTON_STEAM"
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.TabIndex = 1392
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV2_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_A10CV2_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10CV2_BUTTON_MAIN
        '
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10CV2
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.Name = "MODULES_JETS_A10CV2_BUTTON_MAIN"
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.TabIndex = 1504
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV2_BUTTON_MAIN, resources.GetString("MODULES_JETS_A10CV2_BUTTON_MAIN.ToolTip"))
        Me.MODULES_JETS_A10CV2_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_AJS37
        '
        Me.MODULES_PANEL_JETS_AJS37.Controls.Add(Me.MODULES_JETS_ASJ37_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_AJS37.Controls.Add(Me.MODULES_JETS_AJS37_CHECKBOX)
        Me.MODULES_PANEL_JETS_AJS37.Controls.Add(Me.MODULES_JETS_AJS37_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_AJS37.Controls.Add(Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_AJS37.Controls.Add(Me.MODULES_JETS_AJS37_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_AJS37.Controls.Add(Me.MODULES_JETS_AJS37_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_AJS37.Controls.Add(Me.MODULES_JETS_AJS37_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_AJS37.Controls.Add(Me.MODULES_JETS_AJS37_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_AJS37.Location = New System.Drawing.Point(606, 3)
        Me.MODULES_PANEL_JETS_AJS37.Name = "MODULES_PANEL_JETS_AJS37"
        Me.MODULES_PANEL_JETS_AJS37.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_AJS37.TabIndex = 1552
        Me.MODULES_PANEL_JETS_AJS37.Tag = "DCS, HeatBlur, Attack, PostWar"
        '
        'MODULES_JETS_ASJ37_LABEL_TITLE
        '
        Me.MODULES_JETS_ASJ37_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_ASJ37_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_ASJ37_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_ASJ37_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_ASJ37_LABEL_TITLE.Name = "MODULES_JETS_ASJ37_LABEL_TITLE"
        Me.MODULES_JETS_ASJ37_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_ASJ37_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_JETS_ASJ37_LABEL_TITLE.Text = "DCS: AJS-37 VIGGEN"
        Me.MODULES_JETS_ASJ37_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_AJS37_CHECKBOX
        '
        Me.MODULES_JETS_AJS37_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_AJS37_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_AJS37_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_AJS37_CHECKBOX.Checked = False
        Me.MODULES_JETS_AJS37_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_AJS37_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_AJS37_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AJS37_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_AJS37_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_AJS37_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_AJS37_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_AJS37_CHECKBOX.Name = "MODULES_JETS_AJS37_CHECKBOX"
        Me.MODULES_JETS_AJS37_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_AJS37_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_AJS37_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_AJS37_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_AJS37_CHECKBOX.TabIndex = 1237
        Me.MODULES_JETS_AJS37_CHECKBOX.TabStop = False
        Me.MODULES_JETS_AJS37_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_AJS37_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AJS37_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_AJS37_BUTTON_INSTALL
        '
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_AJS37_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.Name = "MODULES_JETS_AJS37_BUTTON_INSTALL"
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.TabIndex = 1252
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AJS37_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_AJS37_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_AJS37_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_AJS37_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.Name = "MODULES_JETS_AJS37_BUTTON_UNINSTALL"
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.TabIndex = 1253
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_AJS37_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_AJS37_BUTTON_MANUALS
        '
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_AJS37_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.Name = "MODULES_JETS_AJS37_BUTTON_MANUALS"
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.TabIndex = 1254
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AJS37_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_AJS37_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_AJS37_BUTTON_SHOP
        '
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_AJS37_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.Name = "MODULES_JETS_AJS37_BUTTON_SHOP"
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.TabIndex = 1255
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AJS37_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_AJS37_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_AJS37_BUTTON_STEAM
        '
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_AJS37_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.Name = "MODULES_JETS_AJS37_BUTTON_STEAM"
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.TabIndex = 1393
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AJS37_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_AJS37_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_AJS37_BUTTON_MAIN
        '
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_AJS37
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.Name = "MODULES_JETS_AJS37_BUTTON_MAIN"
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.TabIndex = 1505
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AJS37_BUTTON_MAIN, resources.GetString("MODULES_JETS_AJS37_BUTTON_MAIN.ToolTip"))
        Me.MODULES_JETS_AJS37_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_AV8B
        '
        Me.MODULES_PANEL_JETS_AV8B.Controls.Add(Me.MODULES_JETS_AV8B_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_AV8B.Controls.Add(Me.MODULES_JETS_AV8B_CHECKBOX)
        Me.MODULES_PANEL_JETS_AV8B.Controls.Add(Me.MODULES_JETS_AV8B_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_AV8B.Controls.Add(Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_AV8B.Controls.Add(Me.MODULES_JETS_AV8B_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_AV8B.Controls.Add(Me.MODULES_JETS_AV8B_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_AV8B.Controls.Add(Me.MODULES_JETS_AV8B_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_AV8B.Controls.Add(Me.MODULES_JETS_AV8B_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_AV8B.Location = New System.Drawing.Point(807, 3)
        Me.MODULES_PANEL_JETS_AV8B.Name = "MODULES_PANEL_JETS_AV8B"
        Me.MODULES_PANEL_JETS_AV8B.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_AV8B.TabIndex = 1551
        Me.MODULES_PANEL_JETS_AV8B.Tag = "DCS, RazBAM, Multi, Digital"
        '
        'MODULES_JETS_AV8B_LABEL_TITLE
        '
        Me.MODULES_JETS_AV8B_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AV8B_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AV8B_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_AV8B_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_AV8B_LABEL_TITLE.Name = "MODULES_JETS_AV8B_LABEL_TITLE"
        Me.MODULES_JETS_AV8B_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_AV8B_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_JETS_AV8B_LABEL_TITLE.Text = "DCS: AV-8B HARRIER II"
        Me.MODULES_JETS_AV8B_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_AV8B_CHECKBOX
        '
        Me.MODULES_JETS_AV8B_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_AV8B_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_AV8B_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_AV8B_CHECKBOX.Checked = False
        Me.MODULES_JETS_AV8B_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_AV8B_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_AV8B_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AV8B_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_AV8B_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_AV8B_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_AV8B_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_AV8B_CHECKBOX.Name = "MODULES_JETS_AV8B_CHECKBOX"
        Me.MODULES_JETS_AV8B_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_AV8B_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_AV8B_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_AV8B_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_AV8B_CHECKBOX.TabIndex = 1238
        Me.MODULES_JETS_AV8B_CHECKBOX.TabStop = False
        Me.MODULES_JETS_AV8B_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_AV8B_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AV8B_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_AV8B_BUTTON_INSTALL
        '
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_AV8B_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.Name = "MODULES_JETS_AV8B_BUTTON_INSTALL"
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.TabIndex = 1256
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AV8B_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_AV8B_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_AV8B_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_AV8B_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.Name = "MODULES_JETS_AV8B_BUTTON_UNINSTALL"
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.TabIndex = 1257
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_AV8B_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_AV8B_BUTTON_MANUALS
        '
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_AV8B_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.Name = "MODULES_JETS_AV8B_BUTTON_MANUALS"
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.TabIndex = 1258
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AV8B_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_AV8B_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_AV8B_BUTTON_SHOP
        '
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_AV8B_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.Name = "MODULES_JETS_AV8B_BUTTON_SHOP"
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.TabIndex = 1259
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AV8B_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_AV8B_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_AV8B_BUTTON_STEAM
        '
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_AV8B_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.Name = "MODULES_JETS_AV8B_BUTTON_STEAM"
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.TabIndex = 1394
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AV8B_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_AV8B_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_AV8B_BUTTON_MAIN
        '
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_AV8B
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.Name = "MODULES_JETS_AV8B_BUTTON_MAIN"
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.TabIndex = 1506
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_AV8B_BUTTON_MAIN, "DCS: AV-8B-NA Harrier II")
        Me.MODULES_JETS_AV8B_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_C101
        '
        Me.MODULES_PANEL_JETS_C101.Controls.Add(Me.MODULES_JETS_C101_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_C101.Controls.Add(Me.MODULES_JETS_C101_CHECKBOX)
        Me.MODULES_PANEL_JETS_C101.Controls.Add(Me.MODULES_JETS_C101_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_C101.Controls.Add(Me.MODULES_JETS_C101_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_C101.Controls.Add(Me.MODULES_JETS_C101_BUTTON_MANUALS)
    End Sub

End Class
