Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.Name = "MODULES_JETS_SU33_BUTTON_MANUALS"
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.TabIndex = 1376
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU33_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_SU33_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU33_BUTTON_SHOP
        '
        Me.MODULES_JETS_SU33_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU33_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_SU33_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_SU33_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_SU33_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU33_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_SU33_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU33_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU33_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU33_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_SU33_BUTTON_SHOP.Name = "MODULES_JETS_SU33_BUTTON_SHOP"
        Me.MODULES_JETS_SU33_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_SU33_BUTTON_SHOP.TabIndex = 1377
        Me.MODULES_JETS_SU33_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_SU33_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU33_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_SU33_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_SU33_CHECKBOX
        '
        Me.MODULES_JETS_SU33_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_SU33_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_SU33_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_SU33_CHECKBOX.Checked = False
        Me.MODULES_JETS_SU33_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_SU33_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_SU33_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU33_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_SU33_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_SU33_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_SU33_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_SU33_CHECKBOX.Name = "MODULES_JETS_SU33_CHECKBOX"
        Me.MODULES_JETS_SU33_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_SU33_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_SU33_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_SU33_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_SU33_CHECKBOX.TabIndex = 1373
        Me.MODULES_JETS_SU33_CHECKBOX.TabStop = False
        Me.MODULES_JETS_SU33_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_SU33_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU33_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_SU33_BUTTON_MAIN
        '
        Me.MODULES_JETS_SU33_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_SU33_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_SU33
        Me.MODULES_JETS_SU33_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_SU33_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_SU33_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_SU33_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_SU33_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_SU33_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_SU33_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_SU33_BUTTON_MAIN.Name = "MODULES_JETS_SU33_BUTTON_MAIN"
        Me.MODULES_JETS_SU33_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_SU33_BUTTON_MAIN.TabIndex = 1528
        Me.MODULES_JETS_SU33_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_SU33_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_SU33_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_SU33_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_SU33_BUTTON_MAIN, "FC3: Su-33 Flanker D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Included in Flaming Cliffs III Module)")
        Me.MODULES_JETS_SU33_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'TAB_CONTROL_MODULE_PROPELLERS
        '
        Me.TAB_CONTROL_MODULE_PROPELLERS.AutoScroll = True
        Me.TAB_CONTROL_MODULE_PROPELLERS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_PROPELLERS.Controls.Add(Me.FLOW_PANEL_PROPELLER)
        Me.TAB_CONTROL_MODULE_PROPELLERS.Font = Nothing
        Me.TAB_CONTROL_MODULE_PROPELLERS.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_PROPELLERS.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_PROPELLERS.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_PROPELLERS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_PROPELLERS.Name = "TAB_CONTROL_MODULE_PROPELLERS"
        Me.TAB_CONTROL_MODULE_PROPELLERS.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_PROPELLERS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_PROPELLERS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MODULE_PROPELLERS.TabIndex = 1
        Me.TAB_CONTROL_MODULE_PROPELLERS.Text = "Propeller Aircraft"
        Me.TAB_CONTROL_MODULE_PROPELLERS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_PROPELLERS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_PROPELLERS.ToolTipText = Nothing
        '
        'FLOW_PANEL_PROPELLER
        '
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.MODULES_PANEL_PROPELLER_BF109K4)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.MODULES_PANEL_PROPELLER_FW190A8)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.MODULES_PANEL_PROPELLER_FW190D9)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.MODULES_PANEL_PROPELLER_I16)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.MODULES_PANEL_PROPELLER_P47D)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.MODULES_PANEL_PROPELLER_P51D)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.MODULES_PANEL_PROPELLER_TF51D)
        Me.FLOW_PANEL_PROPELLER.Controls.Add(Me.MODULES_PANEL_PROPELLER_YAK52)
        Me.FLOW_PANEL_PROPELLER.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_PROPELLER.Name = "FLOW_PANEL_PROPELLER"
        Me.FLOW_PANEL_PROPELLER.Size = New System.Drawing.Size(1211, 582)
        Me.FLOW_PANEL_PROPELLER.TabIndex = 1508
        '
        'MODULES_PANEL_PROPELLER_BF109K4
        '
        Me.MODULES_PANEL_PROPELLER_BF109K4.Controls.Add(Me.MODULES_PROPELLER_BF109K4_LABEL_TITLE)
        Me.MODULES_PANEL_PROPELLER_BF109K4.Controls.Add(Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL)
        Me.MODULES_PANEL_PROPELLER_BF109K4.Controls.Add(Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_PROPELLER_BF109K4.Controls.Add(Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS)
        Me.MODULES_PANEL_PROPELLER_BF109K4.Controls.Add(Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP)
        Me.MODULES_PANEL_PROPELLER_BF109K4.Controls.Add(Me.MODULES_PROPELLER_BF109K4_CHECKBOX)
        Me.MODULES_PANEL_PROPELLER_BF109K4.Controls.Add(Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM)
        Me.MODULES_PANEL_PROPELLER_BF109K4.Controls.Add(Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN)
        Me.MODULES_PANEL_PROPELLER_BF109K4.Location = New System.Drawing.Point(3, 3)
        Me.MODULES_PANEL_PROPELLER_BF109K4.Name = "MODULES_PANEL_PROPELLER_BF109K4"
        Me.MODULES_PANEL_PROPELLER_BF109K4.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_PROPELLER_BF109K4.TabIndex = 1502
        Me.MODULES_PANEL_PROPELLER_BF109K4.Tag = "DCS, Eagle Dynamics, Fighter, WW2"
        '
        'MODULES_PROPELLER_BF109K4_LABEL_TITLE
        '
        Me.MODULES_PROPELLER_BF109K4_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_BF109K4_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_BF109K4_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_BF109K4_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_PROPELLER_BF109K4_LABEL_TITLE.Name = "MODULES_PROPELLER_BF109K4_LABEL_TITLE"
        Me.MODULES_PROPELLER_BF109K4_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_PROPELLER_BF109K4_LABEL_TITLE.TabIndex = 1699
        Me.MODULES_PROPELLER_BF109K4_LABEL_TITLE.Text = "DCS: BF-109K4 KURFüRST"
        Me.MODULES_PROPELLER_BF109K4_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_PROPELLER_BF109K4_BUTTON_INSTALL
        '
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.BackgroundImage = My.Resources.Resources.MODULES_DOWNLOAD
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.Name = "MODULES_PROPELLER_BF109K4_BUTTON_INSTALL"
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.TabIndex = 1204
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.TabStop = False
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL, "Install Module")
        Me.MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL
        '
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.BackgroundImage = My.Resources.Resources.MODULES_REMOVE
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.Name = "MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL"
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.TabIndex = 1205
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL, "Uninstall Manuals")
        Me.MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_BF109K4_BUTTON_MANUALS
        '
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.Name = "MODULES_PROPELLER_BF109K4_BUTTON_MANUALS"
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.TabIndex = 1206
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.TabStop = False
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_BF109K4_BUTTON_SHOP
        '
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_BF109K4_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.Name = "MODULES_PROPELLER_BF109K4_BUTTON_SHOP"
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.TabIndex = 1207
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.TabStop = False
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_PROPELLER_BF109K4_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_BF109K4_CHECKBOX
        '
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.Checked = False
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.Name = "MODULES_PROPELLER_BF109K4_CHECKBOX"
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.TabIndex = 1193
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.TabStop = False
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_PROPELLER_BF109K4_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_BF109K4_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_PROPELLER_BF109K4_BUTTON_STEAM
        '
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_BF109K4_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.Name = "MODULES_PROPELLER_BF109K4_BUTTON_STEAM"
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.TabIndex = 1258
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.TabStop = False
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_PROPELLER_BF109K4_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_BF109K4_BUTTON_MAIN
        '
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_BF109
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.Name = "MODULES_PROPELLER_BF109K4_BUTTON_MAIN"
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.TabIndex = 1501
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.TabStop = False
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN, "DCS: BF-109K4 Kurfürst")
        Me.MODULES_PROPELLER_BF109K4_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_PROPELLER_CHRISTENEAGLEII
        '
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.Controls.Add(Me.MODULES_PROPELLER_CHRISTENEAGLEII_LABEL_TITLE)
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.Controls.Add(Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX)
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.Controls.Add(Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL)
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.Controls.Add(Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.Controls.Add(Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS)
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.Controls.Add(Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP)
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.Controls.Add(Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM)
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.Controls.Add(Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN)
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.Location = New System.Drawing.Point(204, 3)
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.Name = "MODULES_PANEL_PROPELLER_CHRISTENEAGLEII"
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.TabIndex = 1503
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.Tag = "DCS, Magnitude3, Stunt, PostWar"
        '
        'MODULES_PROPELLER_CHRISTENEAGLEII_LABEL_TITLE
        '
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_LABEL_TITLE.Name = "MODULES_PROPELLER_CHRISTENEAGLEII_LABEL_TITLE"
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_LABEL_TITLE.TabIndex = 1699
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_LABEL_TITLE.Text = "DCS: CHRISTEN EAGLE II"
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX
        '
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.Checked = False
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.Name = "MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX"
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.TabIndex = 1199
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.TabStop = False
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL
        '
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.Name = "MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL"
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.TabIndex = 1208
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.TabStop = False
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL, "Install Module")
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL
        '
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.Name = "MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL"
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.TabIndex = 1209
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL, "Uninstall Manuals")
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS
        '
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.Name = "MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS"
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.TabIndex = 1210
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.TabStop = False
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP
        '
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.Name = "MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP"
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.TabIndex = 1211
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.TabStop = False
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM
        '
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.Name = "MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM"
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.TabIndex = 1259
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.TabStop = False
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN
        '
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_CHRISTENEAGLEII
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.Name = "MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN"
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.TabIndex = 1500
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.TabStop = False
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN, "DCS: Christen Eagle II")
        Me.MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_PROPELLER_FW190A8
        '
        Me.MODULES_PANEL_PROPELLER_FW190A8.Controls.Add(Me.MODULES_PROPELLER_FW190A8_LABEL_TITLE)
        Me.MODULES_PANEL_PROPELLER_FW190A8.Controls.Add(Me.MODULES_PROPELLER_FW190A8_CHECKBOX)
        Me.MODULES_PANEL_PROPELLER_FW190A8.Controls.Add(Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL)
        Me.MODULES_PANEL_PROPELLER_FW190A8.Controls.Add(Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_PROPELLER_FW190A8.Controls.Add(Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS)
        Me.MODULES_PANEL_PROPELLER_FW190A8.Controls.Add(Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP)
        Me.MODULES_PANEL_PROPELLER_FW190A8.Controls.Add(Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM)
        Me.MODULES_PANEL_PROPELLER_FW190A8.Controls.Add(Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN)
        Me.MODULES_PANEL_PROPELLER_FW190A8.Location = New System.Drawing.Point(405, 3)
        Me.MODULES_PANEL_PROPELLER_FW190A8.Name = "MODULES_PANEL_PROPELLER_FW190A8"
        Me.MODULES_PANEL_PROPELLER_FW190A8.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_PROPELLER_FW190A8.TabIndex = 1504
        Me.MODULES_PANEL_PROPELLER_FW190A8.Tag = "DCS, Eagle Dynamics, Fighter, WW2"
        '
        'MODULES_PROPELLER_FW190A8_LABEL_TITLE
        '
        Me.MODULES_PROPELLER_FW190A8_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190A8_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190A8_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190A8_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_PROPELLER_FW190A8_LABEL_TITLE.Name = "MODULES_PROPELLER_FW190A8_LABEL_TITLE"
        Me.MODULES_PROPELLER_FW190A8_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_PROPELLER_FW190A8_LABEL_TITLE.TabIndex = 1699
        Me.MODULES_PROPELLER_FW190A8_LABEL_TITLE.Text = "DCS: FW-190A8 ANTON"
        Me.MODULES_PROPELLER_FW190A8_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_PROPELLER_FW190A8_CHECKBOX
        '
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.Checked = False
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.Name = "MODULES_PROPELLER_FW190A8_CHECKBOX"
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.TabIndex = 1200
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.TabStop = False
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_PROPELLER_FW190A8_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190A8_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_PROPELLER_FW190A8_BUTTON_INSTALL
        '
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.Name = "MODULES_PROPELLER_FW190A8_BUTTON_INSTALL"
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.TabIndex = 1212
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.TabStop = False
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL, "Install Module")
        Me.MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL
        '
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.Name = "MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL"
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.TabIndex = 1213
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
    End Sub

End Class
