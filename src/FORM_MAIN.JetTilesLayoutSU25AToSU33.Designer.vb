Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_PANEL_JETS_SU25A.Controls.Add(Me.MODULES_JETS_SU25A_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_SU25A.Location = New System.Drawing.Point(1008, 1171)
        Me.MODULES_PANEL_JETS_SU25A.Name = "MODULES_PANEL_JETS_SU25A"
        Me.MODULES_PANEL_JETS_SU25A.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_SU25A.TabIndex = 1532
        Me.MODULES_PANEL_JETS_SU25A.Tag = "FC3, Eagle Dynamics, Attack, PostWar, MAC"
        '
        'MODULES_JETS_SU25A_LABEL_TITLE
        '
        Me.MODULES_JETS_SU25A_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25A_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25A_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25A_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_SU25A_LABEL_TITLE.Name = "MODULES_JETS_SU25A_LABEL_TITLE"
        Me.MODULES_JETS_SU25A_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_SU25A_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_SU25A_LABEL_TITLE.Text = "FCS: SU-25A FROGFOOT"
        Me.MODULES_JETS_SU25A_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_SU25A_CHECKBOX
        '
        Me.MODULES_JETS_SU25A_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_SU25A_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU25A_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_SU25A_CHECKBOX.Checked = False
        Me.MODULES_JETS_SU25A_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_SU25A_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_SU25A_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25A_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_SU25A_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_SU25A_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_SU25A_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_SU25A_CHECKBOX.Name = "MODULES_JETS_SU25A_CHECKBOX"
        Me.MODULES_JETS_SU25A_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_SU25A_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_SU25A_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_SU25A_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_SU25A_CHECKBOX.TabIndex = 1345
        Me.MODULES_JETS_SU25A_CHECKBOX.TabStop = False
        Me.MODULES_JETS_SU25A_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_SU25A_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25A_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_SU25A_BUTTON_INSTALL
        '
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU25A_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.Name = "MODULES_JETS_SU25A_BUTTON_INSTALL"
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.TabIndex = 1360
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25A_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_SU25A_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU25A_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU25A_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.Name = "MODULES_JETS_SU25A_BUTTON_UNINSTALL"
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.TabIndex = 1361
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU25A_BUTTON_STEAM
        '
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU25A_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.Name = "MODULES_JETS_SU25A_BUTTON_STEAM"
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.TabIndex = 1413
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25A_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_SU25A_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU25A_BUTTON_MANUALS
        '
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU25A_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.Name = "MODULES_JETS_SU25A_BUTTON_MANUALS"
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.TabIndex = 1362
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25A_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_SU25A_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU25A_BUTTON_SHOP
        '
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU25A_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.Name = "MODULES_JETS_SU25A_BUTTON_SHOP"
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.TabIndex = 1363
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25A_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_SU25A_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU25A_BUTTON_MAIN
        '
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_SU25A
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.Name = "MODULES_JETS_SU25A_BUTTON_MAIN"
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.TabIndex = 1525
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25A_BUTTON_MAIN, "FC3: Su-25A Frogfoot" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Included in Flaming Cliffs III Module)")
        Me.MODULES_JETS_SU25A_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_SU25T
        '
        Me.MODULES_PANEL_JETS_SU25T.Controls.Add(Me.MODULES_JETS_SU25T_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_SU25T.Controls.Add(Me.MODULES_JETS_SU25T_CHECKBOX)
        Me.MODULES_PANEL_JETS_SU25T.Controls.Add(Me.MODULES_JETS_SU25T_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_SU25T.Controls.Add(Me.MODULES_JETS_SU25T_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_SU25T.Controls.Add(Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_SU25T.Controls.Add(Me.MODULES_JETS_SU25T_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_SU25T.Controls.Add(Me.MODULES_JETS_SU25T_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_SU25T.Controls.Add(Me.MODULES_JETS_SU25T_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_SU25T.Location = New System.Drawing.Point(3, 1463)
        Me.MODULES_PANEL_JETS_SU25T.Name = "MODULES_PANEL_JETS_SU25T"
        Me.MODULES_PANEL_JETS_SU25T.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_SU25T.TabIndex = 1531
        Me.MODULES_PANEL_JETS_SU25T.Tag = "FC3, Eagle Dynamics, Attack, Digital, MAC"
        '
        'MODULES_JETS_SU25T_LABEL_TITLE
        '
        Me.MODULES_JETS_SU25T_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25T_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25T_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25T_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_SU25T_LABEL_TITLE.Name = "MODULES_JETS_SU25T_LABEL_TITLE"
        Me.MODULES_JETS_SU25T_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_SU25T_LABEL_TITLE.TabIndex = 1702
        Me.MODULES_JETS_SU25T_LABEL_TITLE.Text = "FCS: SU-25T FROGFOOT"
        Me.MODULES_JETS_SU25T_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_SU25T_CHECKBOX
        '
        Me.MODULES_JETS_SU25T_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_SU25T_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU25T_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_SU25T_CHECKBOX.Checked = False
        Me.MODULES_JETS_SU25T_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_SU25T_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_SU25T_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25T_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_SU25T_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_SU25T_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_SU25T_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_SU25T_CHECKBOX.Name = "MODULES_JETS_SU25T_CHECKBOX"
        Me.MODULES_JETS_SU25T_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_SU25T_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_SU25T_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_SU25T_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_SU25T_CHECKBOX.TabIndex = 1346
        Me.MODULES_JETS_SU25T_CHECKBOX.TabStop = False
        Me.MODULES_JETS_SU25T_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_SU25T_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25T_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_SU25T_BUTTON_INSTALL
        '
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU25T_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.Name = "MODULES_JETS_SU25T_BUTTON_INSTALL"
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.TabIndex = 1364
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25T_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_SU25T_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU25T_BUTTON_STEAM
        '
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU25T_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.Name = "MODULES_JETS_SU25T_BUTTON_STEAM"
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.TabIndex = 1414
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25T_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_SU25T_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU25T_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU25T_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.Name = "MODULES_JETS_SU25T_BUTTON_UNINSTALL"
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.TabIndex = 1365
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_SU25T_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU25T_BUTTON_MANUALS
        '
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU25T_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.Name = "MODULES_JETS_SU25T_BUTTON_MANUALS"
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.TabIndex = 1366
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25T_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_SU25T_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU25T_BUTTON_SHOP
        '
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU25T_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.Name = "MODULES_JETS_SU25T_BUTTON_SHOP"
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.TabIndex = 1367
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25T_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_SU25T_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU25T_BUTTON_MAIN
        '
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_SU25T
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.Name = "MODULES_JETS_SU25T_BUTTON_MAIN"
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.TabIndex = 1526
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU25T_BUTTON_MAIN, "FC3: Su-25T Frogfoot" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Included in DCS World Core)")
        Me.MODULES_JETS_SU25T_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_SU27
        '
        Me.MODULES_PANEL_JETS_SU27.Controls.Add(Me.MODULES_JETS_SU27_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_SU27.Controls.Add(Me.MODULES_JETS_SU27_CHECKBOX)
        Me.MODULES_PANEL_JETS_SU27.Controls.Add(Me.MODULES_JETS_SU27_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_SU27.Controls.Add(Me.MODULES_JETS_SU27_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_SU27.Controls.Add(Me.MODULES_JETS_SU27_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_SU27.Controls.Add(Me.MODULES_JETS_SU27_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_SU27.Controls.Add(Me.MODULES_JETS_SU27_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_SU27.Controls.Add(Me.MODULES_JETS_SU27_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_SU27.Location = New System.Drawing.Point(204, 1463)
        Me.MODULES_PANEL_JETS_SU27.Name = "MODULES_PANEL_JETS_SU27"
        Me.MODULES_PANEL_JETS_SU27.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_SU27.TabIndex = 1530
        Me.MODULES_PANEL_JETS_SU27.Tag = "FC3, Eagle Dynamics, Fighter, Digital, MAC"
        '
        'MODULES_JETS_SU27_LABEL_TITLE
        '
        Me.MODULES_JETS_SU27_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU27_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU27_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU27_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_SU27_LABEL_TITLE.Name = "MODULES_JETS_SU27_LABEL_TITLE"
        Me.MODULES_JETS_SU27_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_SU27_LABEL_TITLE.TabIndex = 1702
        Me.MODULES_JETS_SU27_LABEL_TITLE.Text = "FCS: SU-27 FLANKER"
        Me.MODULES_JETS_SU27_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_SU27_CHECKBOX
        '
        Me.MODULES_JETS_SU27_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_SU27_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU27_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_SU27_CHECKBOX.Checked = False
        Me.MODULES_JETS_SU27_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_SU27_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_SU27_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU27_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_SU27_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_SU27_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_SU27_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_SU27_CHECKBOX.Name = "MODULES_JETS_SU27_CHECKBOX"
        Me.MODULES_JETS_SU27_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_SU27_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_SU27_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_SU27_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_SU27_CHECKBOX.TabIndex = 1347
        Me.MODULES_JETS_SU27_CHECKBOX.TabStop = False
        Me.MODULES_JETS_SU27_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_SU27_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU27_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_SU27_BUTTON_STEAM
        '
        Me.MODULES_JETS_SU27_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU27_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU27_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU27_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU27_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU27_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU27_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU27_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU27_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU27_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_SU27_BUTTON_STEAM.Name = "MODULES_JETS_SU27_BUTTON_STEAM"
        Me.MODULES_JETS_SU27_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU27_BUTTON_STEAM.TabIndex = 1415
        Me.MODULES_JETS_SU27_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_SU27_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU27_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_SU27_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU27_BUTTON_INSTALL
        '
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU27_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.Name = "MODULES_JETS_SU27_BUTTON_INSTALL"
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.TabIndex = 1368
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU27_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_SU27_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU27_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU27_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.Name = "MODULES_JETS_SU27_BUTTON_UNINSTALL"
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.TabIndex = 1369
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU27_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_SU27_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU27_BUTTON_MANUALS
        '
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU27_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.Name = "MODULES_JETS_SU27_BUTTON_MANUALS"
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.TabIndex = 1370
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU27_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_SU27_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU27_BUTTON_SHOP
        '
        Me.MODULES_JETS_SU27_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU27_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU27_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU27_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU27_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU27_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU27_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU27_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU27_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU27_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_SU27_BUTTON_SHOP.Name = "MODULES_JETS_SU27_BUTTON_SHOP"
        Me.MODULES_JETS_SU27_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU27_BUTTON_SHOP.TabIndex = 1371
        Me.MODULES_JETS_SU27_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_SU27_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU27_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_SU27_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU27_BUTTON_MAIN
        '
        Me.MODULES_JETS_SU27_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_SU27_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_SU27
        Me.MODULES_JETS_SU27_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_SU27_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU27_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU27_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU27_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_SU27_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU27_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_SU27_BUTTON_MAIN.Name = "MODULES_JETS_SU27_BUTTON_MAIN"
        Me.MODULES_JETS_SU27_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_SU27_BUTTON_MAIN.TabIndex = 1527
        Me.MODULES_JETS_SU27_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_SU27_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_SU27_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_SU27_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU27_BUTTON_MAIN, "FC3: Su-27 Flanker" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FC3: J-11A Flanker L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Included in Flaming Cliffs I" &
        "II Module)")
        Me.MODULES_JETS_SU27_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_SU33
        '
        Me.MODULES_PANEL_JETS_SU33.Controls.Add(Me.MODULES_JETS_SU33_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_SU33.Controls.Add(Me.MODULES_JETS_SU33_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_SU33.Controls.Add(Me.MODULES_JETS_SU33_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_SU33.Controls.Add(Me.MODULES_JETS_SU33_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_SU33.Controls.Add(Me.MODULES_JETS_SU33_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_SU33.Controls.Add(Me.MODULES_JETS_SU33_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_SU33.Controls.Add(Me.MODULES_JETS_SU33_CHECKBOX)
        Me.MODULES_PANEL_JETS_SU33.Controls.Add(Me.MODULES_JETS_SU33_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_SU33.Location = New System.Drawing.Point(405, 1463)
        Me.MODULES_PANEL_JETS_SU33.Name = "MODULES_PANEL_JETS_SU33"
        Me.MODULES_PANEL_JETS_SU33.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_SU33.TabIndex = 1529
        Me.MODULES_PANEL_JETS_SU33.Tag = "FC3, Eagle Dynamics, Fighter, Digital, MAC"
        '
        'MODULES_JETS_SU33_LABEL_TITLE
        '
        Me.MODULES_JETS_SU33_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU33_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU33_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU33_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_SU33_LABEL_TITLE.Name = "MODULES_JETS_SU33_LABEL_TITLE"
        Me.MODULES_JETS_SU33_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_SU33_LABEL_TITLE.TabIndex = 1702
        Me.MODULES_JETS_SU33_LABEL_TITLE.Text = "FCS: SU-33 FLANKER D"
        Me.MODULES_JETS_SU33_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_SU33_BUTTON_STEAM
        '
        Me.MODULES_JETS_SU33_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU33_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU33_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU33_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU33_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU33_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU33_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU33_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU33_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU33_BUTTON_STEAM.Location = New System.Drawing.Point(123, 264)
        Me.MODULES_JETS_SU33_BUTTON_STEAM.Name = "MODULES_JETS_SU33_BUTTON_STEAM"
        Me.MODULES_JETS_SU33_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU33_BUTTON_STEAM.TabIndex = 1416
        Me.MODULES_JETS_SU33_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_SU33_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU33_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_SU33_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU33_BUTTON_INSTALL
        '
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU33_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.Name = "MODULES_JETS_SU33_BUTTON_INSTALL"
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.TabIndex = 1374
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU33_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_SU33_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU33_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU33_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.Name = "MODULES_JETS_SU33_BUTTON_UNINSTALL"
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.TabIndex = 1375
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU33_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_SU33_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU33_BUTTON_MANUALS
        '
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU33_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    End Sub
End Class
