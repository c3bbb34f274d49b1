Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart25()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM
        '
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.Name = "MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM"
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.TabIndex = 1263
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.TabStop = False
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN
        '
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MOSQUITOFBVI
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.Name = "MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN"
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.TabIndex = 1496
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.TabStop = False
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN, "DCS: Mosquito FB Mk. VI")
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_PROPELLER_P47D
        '
        Me.MODULES_PANEL_PROPELLER_P47D.Controls.Add(Me.MODULES_PROPELLER_P47D_LABEL_TITLE)
        Me.MODULES_PANEL_PROPELLER_P47D.Controls.Add(Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL)
        Me.MODULES_PANEL_PROPELLER_P47D.Controls.Add(Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_PROPELLER_P47D.Controls.Add(Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS)
        Me.MODULES_PANEL_PROPELLER_P47D.Controls.Add(Me.MODULES_PROPELLER_P47D_BUTTON_SHOP)
        Me.MODULES_PANEL_PROPELLER_P47D.Controls.Add(Me.MODULES_PROPELLER_P47D_CHECKBOX)
        Me.MODULES_PANEL_PROPELLER_P47D.Controls.Add(Me.MODULES_PROPELLER_P47D_BUTTON_STEAM)
        Me.MODULES_PANEL_PROPELLER_P47D.Controls.Add(Me.MODULES_PROPELLER_P47D_BUTTON_MAIN)
        Me.MODULES_PANEL_PROPELLER_P47D.Location = New System.Drawing.Point(3, 295)
        Me.MODULES_PANEL_PROPELLER_P47D.Name = "MODULES_PANEL_PROPELLER_P47D"
        Me.MODULES_PANEL_PROPELLER_P47D.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_PROPELLER_P47D.TabIndex = 1509
        Me.MODULES_PANEL_PROPELLER_P47D.Tag = "DCS, Eagle Dynamics, Fighter, WW2"
        '
        'MODULES_PROPELLER_P47D_LABEL_TITLE
        '
        Me.MODULES_PROPELLER_P47D_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P47D_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P47D_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P47D_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_PROPELLER_P47D_LABEL_TITLE.Name = "MODULES_PROPELLER_P47D_LABEL_TITLE"
        Me.MODULES_PROPELLER_P47D_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_PROPELLER_P47D_LABEL_TITLE.TabIndex = 1699
        Me.MODULES_PROPELLER_P47D_LABEL_TITLE.Text = "DCS: P-47D THUNDERBOLT"
        Me.MODULES_PROPELLER_P47D_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_PROPELLER_P47D_BUTTON_INSTALL
        '
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_P47D_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.Name = "MODULES_PROPELLER_P47D_BUTTON_INSTALL"
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.TabIndex = 1238
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.TabStop = False
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL, "Install Module")
        Me.MODULES_PROPELLER_P47D_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_P47D_BUTTON_UNINSTALL
        '
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.Name = "MODULES_PROPELLER_P47D_BUTTON_UNINSTALL"
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.TabIndex = 1239
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL, "Uninstall Manuals")
        Me.MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_P47D_BUTTON_MANUALS
        '
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_P47D_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.Name = "MODULES_PROPELLER_P47D_BUTTON_MANUALS"
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.TabIndex = 1240
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.TabStop = False
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_PROPELLER_P47D_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_P47D_BUTTON_SHOP
        '
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_P47D_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.Name = "MODULES_PROPELLER_P47D_BUTTON_SHOP"
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.TabIndex = 1241
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.TabStop = False
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P47D_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_PROPELLER_P47D_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_P47D_CHECKBOX
        '
        Me.MODULES_PROPELLER_P47D_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_PROPELLER_P47D_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_P47D_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_PROPELLER_P47D_CHECKBOX.Checked = False
        Me.MODULES_PROPELLER_P47D_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_PROPELLER_P47D_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_PROPELLER_P47D_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P47D_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_PROPELLER_P47D_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_PROPELLER_P47D_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_PROPELLER_P47D_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_PROPELLER_P47D_CHECKBOX.Name = "MODULES_PROPELLER_P47D_CHECKBOX"
        Me.MODULES_PROPELLER_P47D_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_PROPELLER_P47D_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_PROPELLER_P47D_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_PROPELLER_P47D_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_PROPELLER_P47D_CHECKBOX.TabIndex = 1229
        Me.MODULES_PROPELLER_P47D_CHECKBOX.TabStop = False
        Me.MODULES_PROPELLER_P47D_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_PROPELLER_P47D_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P47D_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_PROPELLER_P47D_BUTTON_STEAM
        '
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_P47D_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.Name = "MODULES_PROPELLER_P47D_BUTTON_STEAM"
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.TabIndex = 1264
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.TabStop = False
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P47D_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_PROPELLER_P47D_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_P47D_BUTTON_MAIN
        '
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_P47D
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.Name = "MODULES_PROPELLER_P47D_BUTTON_MAIN"
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.TabIndex = 1495
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.TabStop = False
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P47D_BUTTON_MAIN, "DCS: P-47D-30 Thunderbolt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: P-47D-30 b.11 Thunderbolt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: P-47D-40 Thunderbolt")
        Me.MODULES_PROPELLER_P47D_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_PROPELLER_P51D
        '
        Me.MODULES_PANEL_PROPELLER_P51D.Controls.Add(Me.MODULES_PROPELLER_P51D_LABEL_TITLE)
        Me.MODULES_PANEL_PROPELLER_P51D.Controls.Add(Me.MODULES_PROPELLER_P51D_CHECKBOX)
        Me.MODULES_PANEL_PROPELLER_P51D.Controls.Add(Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL)
        Me.MODULES_PANEL_PROPELLER_P51D.Controls.Add(Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_PROPELLER_P51D.Controls.Add(Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS)
        Me.MODULES_PANEL_PROPELLER_P51D.Controls.Add(Me.MODULES_PROPELLER_P51D_BUTTON_STEAM)
        Me.MODULES_PANEL_PROPELLER_P51D.Controls.Add(Me.MODULES_PROPELLER_P51D_BUTTON_SHOP)
        Me.MODULES_PANEL_PROPELLER_P51D.Controls.Add(Me.MODULES_PROPELLER_P51D_BUTTON_MAIN)
        Me.MODULES_PANEL_PROPELLER_P51D.Location = New System.Drawing.Point(204, 295)
        Me.MODULES_PANEL_PROPELLER_P51D.Name = "MODULES_PANEL_PROPELLER_P51D"
        Me.MODULES_PANEL_PROPELLER_P51D.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_PROPELLER_P51D.TabIndex = 1509
        Me.MODULES_PANEL_PROPELLER_P51D.Tag = "DCS, Eagle Dynamics, Fighter, WW2"
        '
        'MODULES_PROPELLER_P51D_LABEL_TITLE
        '
        Me.MODULES_PROPELLER_P51D_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P51D_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P51D_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P51D_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_PROPELLER_P51D_LABEL_TITLE.Name = "MODULES_PROPELLER_P51D_LABEL_TITLE"
        Me.MODULES_PROPELLER_P51D_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_PROPELLER_P51D_LABEL_TITLE.TabIndex = 1699
        Me.MODULES_PROPELLER_P51D_LABEL_TITLE.Text = "DCS: P-51D MUSTANG"
        Me.MODULES_PROPELLER_P51D_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_PROPELLER_P51D_CHECKBOX
        '
        Me.MODULES_PROPELLER_P51D_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_PROPELLER_P51D_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_P51D_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_PROPELLER_P51D_CHECKBOX.Checked = False
        Me.MODULES_PROPELLER_P51D_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_PROPELLER_P51D_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_PROPELLER_P51D_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P51D_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_PROPELLER_P51D_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_PROPELLER_P51D_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_PROPELLER_P51D_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_PROPELLER_P51D_CHECKBOX.Name = "MODULES_PROPELLER_P51D_CHECKBOX"
        Me.MODULES_PROPELLER_P51D_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_PROPELLER_P51D_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_PROPELLER_P51D_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_PROPELLER_P51D_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_PROPELLER_P51D_CHECKBOX.TabIndex = 1234
        Me.MODULES_PROPELLER_P51D_CHECKBOX.TabStop = False
        Me.MODULES_PROPELLER_P51D_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_PROPELLER_P51D_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P51D_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_PROPELLER_P51D_BUTTON_INSTALL
        '
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_P51D_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.Name = "MODULES_PROPELLER_P51D_BUTTON_INSTALL"
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.TabIndex = 1242
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.TabStop = False
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL, "Install Module")
        Me.MODULES_PROPELLER_P51D_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_P51D_BUTTON_UNINSTALL
        '
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.Name = "MODULES_PROPELLER_P51D_BUTTON_UNINSTALL"
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.TabIndex = 1243
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL, "Uninstall Manuals")
        Me.MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_P51D_BUTTON_MANUALS
        '
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_P51D_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.Name = "MODULES_PROPELLER_P51D_BUTTON_MANUALS"
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.TabIndex = 1244
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.TabStop = False
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_PROPELLER_P51D_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_P51D_BUTTON_STEAM
        '
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_P51D_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.Name = "MODULES_PROPELLER_P51D_BUTTON_STEAM"
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.TabIndex = 1265
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.TabStop = False
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P51D_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_PROPELLER_P51D_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_P51D_BUTTON_SHOP
        '
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_P51D_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.Name = "MODULES_PROPELLER_P51D_BUTTON_SHOP"
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.TabIndex = 1245
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.TabStop = False
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P51D_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_PROPELLER_P51D_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_P51D_BUTTON_MAIN
        '
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_P51D
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.Name = "MODULES_PROPELLER_P51D_BUTTON_MAIN"
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.TabIndex = 1494
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.TabStop = False
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_P51D_BUTTON_MAIN, "DCS: P-51D-25 Mustang" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: P-51D-30 Mustang")
        Me.MODULES_PROPELLER_P51D_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_PROPELLER_SPITFIRELFIX
        '
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.Controls.Add(Me.MODULES_PROPELLER_SPITFIRELFIX_LABEL_TITLE)
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.Controls.Add(Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX)
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.Controls.Add(Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL)
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.Controls.Add(Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.Controls.Add(Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM)
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.Controls.Add(Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS)
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.Controls.Add(Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP)
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.Controls.Add(Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN)
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.Location = New System.Drawing.Point(405, 295)
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.Name = "MODULES_PANEL_PROPELLER_SPITFIRELFIX"
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.TabIndex = 1509
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.Tag = "DCS, Eagle Dynamics, Fighter, WW2"
        '
        'MODULES_PROPELLER_SPITFIRELFIX_LABEL_TITLE
        '
        Me.MODULES_PROPELLER_SPITFIRELFIX_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_SPITFIRELFIX_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_SPITFIRELFIX_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_SPITFIRELFIX_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_PROPELLER_SPITFIRELFIX_LABEL_TITLE.Name = "MODULES_PROPELLER_SPITFIRELFIX_LABEL_TITLE"
        Me.MODULES_PROPELLER_SPITFIRELFIX_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_PROPELLER_SPITFIRELFIX_LABEL_TITLE.TabIndex = 1699
        Me.MODULES_PROPELLER_SPITFIRELFIX_LABEL_TITLE.Text = "DCS: SPITFIRE LF MK. IX"
        Me.MODULES_PROPELLER_SPITFIRELFIX_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_PROPELLER_SPITFIRE_CHECKBOX
        '
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.Checked = False
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.Name = "MODULES_PROPELLER_SPITFIRE_CHECKBOX"
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.TabIndex = 1235
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.TabStop = False
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_SPITFIRE_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL
        '
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.Name = "MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL"
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.TabIndex = 1246
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.TabStop = False
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL, "Install Module")
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL
        '
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.Name = "MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL"
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.TabIndex = 1247
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL, "Uninstall Manuals")
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM
        '
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.Name = "MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM"
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.TabIndex = 1266
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.TabStop = False
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS
        '
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.Name = "MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS"
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.TabIndex = 1248
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.TabStop = False
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP
        '
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.Name = "MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP"
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.TabIndex = 1249
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.TabStop = False
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN
        '
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_SPITFIRELFIX
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.Name = "MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN"
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.TabIndex = 1493
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.TabStop = False
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
    End Sub

End Class
