Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart26()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        '
        'MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN
        '
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN, "DCS: Spitfire LF Mk. IX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: Spitfire LFCW Mk. IX")
        Me.MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_PROPELLER_TF51D
        '
        Me.MODULES_PANEL_PROPELLER_TF51D.Controls.Add(Me.MODULES_PROPELLER_TF51D_LABEL_TITLE)
        Me.MODULES_PANEL_PROPELLER_TF51D.Controls.Add(Me.MODULES_PROPELLER_TF51D_CHECKBOX)
        Me.MODULES_PANEL_PROPELLER_TF51D.Controls.Add(Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL)
        Me.MODULES_PANEL_PROPELLER_TF51D.Controls.Add(Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM)
        Me.MODULES_PANEL_PROPELLER_TF51D.Controls.Add(Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_PROPELLER_TF51D.Controls.Add(Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS)
        Me.MODULES_PANEL_PROPELLER_TF51D.Controls.Add(Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP)
        Me.MODULES_PANEL_PROPELLER_TF51D.Controls.Add(Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN)
        Me.MODULES_PANEL_PROPELLER_TF51D.Location = New System.Drawing.Point(606, 295)
        Me.MODULES_PANEL_PROPELLER_TF51D.Name = "MODULES_PANEL_PROPELLER_TF51D"
        Me.MODULES_PANEL_PROPELLER_TF51D.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_PROPELLER_TF51D.TabIndex = 1509
        Me.MODULES_PANEL_PROPELLER_TF51D.Tag = "DCS, Eagle Dynamics, Trainer, WW2"
        '
        'MODULES_PROPELLER_TF51D_LABEL_TITLE
        '
        Me.MODULES_PROPELLER_TF51D_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_TF51D_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_TF51D_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_TF51D_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_PROPELLER_TF51D_LABEL_TITLE.Name = "MODULES_PROPELLER_TF51D_LABEL_TITLE"
        Me.MODULES_PROPELLER_TF51D_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_PROPELLER_TF51D_LABEL_TITLE.TabIndex = 1699
        Me.MODULES_PROPELLER_TF51D_LABEL_TITLE.Text = "DCS: TF-51D MUSTANG"
        Me.MODULES_PROPELLER_TF51D_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_PROPELLER_TF51D_CHECKBOX
        '
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.Checked = False
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.Name = "MODULES_PROPELLER_TF51D_CHECKBOX"
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.TabIndex = 1236
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.TabStop = False
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_PROPELLER_TF51D_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_TF51D_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_PROPELLER_TF51D_BUTTON_INSTALL
        '
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_TF51D_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.Name = "MODULES_PROPELLER_TF51D_BUTTON_INSTALL"
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.TabIndex = 1250
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.TabStop = False
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL, "Install Module")
        Me.MODULES_PROPELLER_TF51D_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_TF51D_BUTTON_STEAM
        '
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_TF51D_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.Name = "MODULES_PROPELLER_TF51D_BUTTON_STEAM"
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.TabIndex = 1267
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.TabStop = False
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_PROPELLER_TF51D_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL
        '
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.Name = "MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL"
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.TabIndex = 1251
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL, "Uninstall Manuals")
        Me.MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_TF51D_BUTTON_MANUALS
        '
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_TF51D_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.Name = "MODULES_PROPELLER_TF51D_BUTTON_MANUALS"
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.TabIndex = 1252
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.TabStop = False
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_PROPELLER_TF51D_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_TF51D_BUTTON_SHOP
        '
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_TF51D_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.Name = "MODULES_PROPELLER_TF51D_BUTTON_SHOP"
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.TabIndex = 1253
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.TabStop = False
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_PROPELLER_TF51D_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_TF51D_BUTTON_MAIN
        '
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_TF51D
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.Name = "MODULES_PROPELLER_TF51D_BUTTON_MAIN"
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.TabIndex = 1492
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.TabStop = False
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN, "DCS: TF-51D-30 Mustang")
        Me.MODULES_PROPELLER_TF51D_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_PROPELLER_YAK52
        '
        Me.MODULES_PANEL_PROPELLER_YAK52.Controls.Add(Me.MODULES_PROPELLER_YAK52_LABEL_TITLE)
        Me.MODULES_PANEL_PROPELLER_YAK52.Controls.Add(Me.MODULES_PROPELLER_YAK52_CHECKBOX)
        Me.MODULES_PANEL_PROPELLER_YAK52.Controls.Add(Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM)
        Me.MODULES_PANEL_PROPELLER_YAK52.Controls.Add(Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL)
        Me.MODULES_PANEL_PROPELLER_YAK52.Controls.Add(Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP)
        Me.MODULES_PANEL_PROPELLER_YAK52.Controls.Add(Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_PROPELLER_YAK52.Controls.Add(Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS)
        Me.MODULES_PANEL_PROPELLER_YAK52.Controls.Add(Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN)
        Me.MODULES_PANEL_PROPELLER_YAK52.Location = New System.Drawing.Point(807, 295)
        Me.MODULES_PANEL_PROPELLER_YAK52.Name = "MODULES_PANEL_PROPELLER_YAK52"
        Me.MODULES_PANEL_PROPELLER_YAK52.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_PROPELLER_YAK52.TabIndex = 1509
        Me.MODULES_PANEL_PROPELLER_YAK52.Tag = "DCS, Eagle Dynamics, Trainer, PostWar"
        '
        'MODULES_PROPELLER_YAK52_LABEL_TITLE
        '
        Me.MODULES_PROPELLER_YAK52_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_YAK52_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_YAK52_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_YAK52_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_PROPELLER_YAK52_LABEL_TITLE.Name = "MODULES_PROPELLER_YAK52_LABEL_TITLE"
        Me.MODULES_PROPELLER_YAK52_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_PROPELLER_YAK52_LABEL_TITLE.TabIndex = 1699
        Me.MODULES_PROPELLER_YAK52_LABEL_TITLE.Text = "DCS: YAK-52 1979"
        Me.MODULES_PROPELLER_YAK52_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_PROPELLER_YAK52_CHECKBOX
        '
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.Checked = False
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.Name = "MODULES_PROPELLER_YAK52_CHECKBOX"
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.TabIndex = 1237
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.TabStop = False
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_PROPELLER_YAK52_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_YAK52_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_PROPELLER_YAK52_BUTTON_STEAM
        '
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_YAK52_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.Name = "MODULES_PROPELLER_YAK52_BUTTON_STEAM"
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.TabIndex = 1268
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.TabStop = False
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_PROPELLER_YAK52_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_YAK52_BUTTON_INSTALL
        '
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_YAK52_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.Name = "MODULES_PROPELLER_YAK52_BUTTON_INSTALL"
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.TabIndex = 1254
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.TabStop = False
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL, "Install Module")
        Me.MODULES_PROPELLER_YAK52_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_YAK52_BUTTON_SHOP
        '
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_YAK52_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.Name = "MODULES_PROPELLER_YAK52_BUTTON_SHOP"
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.TabIndex = 1257
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.TabStop = False
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_PROPELLER_YAK52_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL
        '
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.Name = "MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL"
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.TabIndex = 1255
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL, "Uninstall Manuals")
        Me.MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_YAK52_BUTTON_MANUALS
        '
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_YAK52_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.Name = "MODULES_PROPELLER_YAK52_BUTTON_MANUALS"
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.TabIndex = 1256
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.TabStop = False
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_PROPELLER_YAK52_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_YAK52_BUTTON_MAIN
        '
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_YAK52
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.Name = "MODULES_PROPELLER_YAK52_BUTTON_MAIN"
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.TabIndex = 1491
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.TabStop = False
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN, "DCS: Yak-52 1979")
        Me.MODULES_PROPELLER_YAK52_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'TAB_CONTROL_MODULE_HELICOPTERS
        '
        Me.TAB_CONTROL_MODULE_HELICOPTERS.AutoScroll = True
        Me.TAB_CONTROL_MODULE_HELICOPTERS.AutoScrollMinSize = New System.Drawing.Size(1150, 575)
        Me.TAB_CONTROL_MODULE_HELICOPTERS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Controls.Add(Me.FLOW_PANEL_ROTARY)
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Font = Nothing
        Me.TAB_CONTROL_MODULE_HELICOPTERS.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_HELICOPTERS.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_HELICOPTERS.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Name = "TAB_CONTROL_MODULE_HELICOPTERS"
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_HELICOPTERS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MODULE_HELICOPTERS.TabIndex = 2
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Text = "Rotary Wing Aircraft"
        Me.TAB_CONTROL_MODULE_HELICOPTERS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_HELICOPTERS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_HELICOPTERS.ToolTipText = Nothing
        '
        'FLOW_PANEL_ROTARY
        '
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.MODULES_PANEL_HELICOPTERS_AH64D)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.MODULES_PANEL_HELICOPTERS_CH47F)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.MODULES_PANEL_HELICOPTERS_KA50_V2)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.MODULES_PANEL_HELICOPTERS_KA50V3)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.MODULES_PANEL_HELICOPTERS_MI24P)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.MODULES_PANEL_HELICOPTERS_MI8MTV2)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.MODULES_PANEL_HELICOPTERS_OH58D)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.MODULES_PANEL_HELICOPTERS_SA342)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.MODULES_PANEL_HELICOPTERS_UH1H)
        Me.FLOW_PANEL_ROTARY.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_ROTARY.Name = "FLOW_PANEL_ROTARY"
        Me.FLOW_PANEL_ROTARY.Size = New System.Drawing.Size(1209, 586)
        Me.FLOW_PANEL_ROTARY.TabIndex = 1494
        '
        'MODULES_PANEL_HELICOPTERS_AH64D
        '
        Me.MODULES_PANEL_HELICOPTERS_AH64D.Controls.Add(Me.MODULES_ROTARYWING_AH64D_LABEL_TITLE)
        Me.MODULES_PANEL_HELICOPTERS_AH64D.Controls.Add(Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL)
        Me.MODULES_PANEL_HELICOPTERS_AH64D.Controls.Add(Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_HELICOPTERS_AH64D.Controls.Add(Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS)
        Me.MODULES_PANEL_HELICOPTERS_AH64D.Controls.Add(Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP)
        Me.MODULES_PANEL_HELICOPTERS_AH64D.Controls.Add(Me.MODULES_ROTARYWING_AH64D_CHECKBOX)
        Me.MODULES_PANEL_HELICOPTERS_AH64D.Controls.Add(Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM)
        Me.MODULES_PANEL_HELICOPTERS_AH64D.Controls.Add(Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN)
        Me.MODULES_PANEL_HELICOPTERS_AH64D.Location = New System.Drawing.Point(3, 3)
        Me.MODULES_PANEL_HELICOPTERS_AH64D.Name = "MODULES_PANEL_HELICOPTERS_AH64D"
        Me.MODULES_PANEL_HELICOPTERS_AH64D.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_HELICOPTERS_AH64D.TabIndex = 1492
        Me.MODULES_PANEL_HELICOPTERS_AH64D.Tag = "DCS, Eagle Dynamics, Attack, Digital"
        '
        'MODULES_ROTARYWING_AH64D_LABEL_TITLE
        '
        Me.MODULES_ROTARYWING_AH64D_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_AH64D_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_AH64D_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_AH64D_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_ROTARYWING_AH64D_LABEL_TITLE.Name = "MODULES_ROTARYWING_AH64D_LABEL_TITLE"
        Me.MODULES_ROTARYWING_AH64D_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_ROTARYWING_AH64D_LABEL_TITLE.TabIndex = 1698
        Me.MODULES_ROTARYWING_AH64D_LABEL_TITLE.Text = "DCS: AH-64D APACHE"
        Me.MODULES_ROTARYWING_AH64D_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_ROTARYWING_AH64D_BUTTON_INSTALL
        '
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.Name = "MODULES_ROTARYWING_AH64D_BUTTON_INSTALL"
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.TabIndex = 1168
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.TabStop = False
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL, "Install Module")
        Me.MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL
        '
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.Name = "MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL"
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.TabIndex = 1169
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_AH64D_BUTTON_MANUALS
        '
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.Name = "MODULES_ROTARYWING_AH64D_BUTTON_MANUALS"
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.TabIndex = 1170
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.TabStop = False
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_AH64D_BUTTON_SHOP
        '
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_AH64D_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.Name = "MODULES_ROTARYWING_AH64D_BUTTON_SHOP"
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.TabIndex = 1171
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.TabStop = False
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_ROTARYWING_AH64D_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_AH64D_CHECKBOX
        '
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.Checked = False
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.Name = "MODULES_ROTARYWING_AH64D_CHECKBOX"
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.TabIndex = 506
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.TabStop = False
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_ROTARYWING_AH64D_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_AH64D_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_ROTARYWING_AH64D_BUTTON_STEAM
        '
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_AH64D_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.Name = "MODULES_ROTARYWING_AH64D_BUTTON_STEAM"
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.TabIndex = 1198
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.TabStop = False
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_ROTARYWING_AH64D_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_AH64D_BUTTON_MAIN
        '
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_AH64D
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.Name = "MODULES_ROTARYWING_AH64D_BUTTON_MAIN"
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.TabIndex = 1490
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.TabStop = False
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN, "DCS: AH-64D Apache")
        Me.MODULES_ROTARYWING_AH64D_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_HELICOPTERS_CH47F
        '
        Me.MODULES_PANEL_HELICOPTERS_CH47F.Controls.Add(Me.MODULES_ROTARYWING_CH47F_LABEL_TITLE)
        Me.MODULES_PANEL_HELICOPTERS_CH47F.Controls.Add(Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL)
        Me.MODULES_PANEL_HELICOPTERS_CH47F.Controls.Add(Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_HELICOPTERS_CH47F.Controls.Add(Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS)
        Me.MODULES_PANEL_HELICOPTERS_CH47F.Controls.Add(Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP)
        Me.MODULES_PANEL_HELICOPTERS_CH47F.Controls.Add(Me.MODULES_ROTARYWING_CH47F_CHECKBOX)
        Me.MODULES_PANEL_HELICOPTERS_CH47F.Controls.Add(Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM)
        Me.MODULES_PANEL_HELICOPTERS_CH47F.Controls.Add(Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN)
        Me.MODULES_PANEL_HELICOPTERS_CH47F.Location = New System.Drawing.Point(204, 3)
    End Sub

End Class
