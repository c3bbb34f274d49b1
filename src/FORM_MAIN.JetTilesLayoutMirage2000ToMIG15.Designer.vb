Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.TabStop = False
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGEF1_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.Name = "MODULES_JETS_MIRAGEF1_BUTTON_INSTALL"
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.TabIndex = 1324
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.Name = "MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL"
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.TabIndex = 1325
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIRAGEF1_BUTTON_MANUALS
        '
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.Name = "MODULES_JETS_MIRAGEF1_BUTTON_MANUALS"
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.TabIndex = 1326
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIRAGEF1_BUTTON_SHOP
        '
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIRAGEF1_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.Name = "MODULES_JETS_MIRAGEF1_BUTTON_SHOP"
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.TabIndex = 1327
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIRAGEF1_BUTTON_STEAM
        '
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIRAGEF1_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.Name = "MODULES_JETS_MIRAGEF1_BUTTON_STEAM"
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.TabIndex = 1407
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIRAGEF1_BUTTON_MAIN
        '
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_AIRCRAFT_MIRAGEF1
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.Name = "MODULES_JETS_MIRAGEF1_BUTTON_MAIN"
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.TabIndex = 1519
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN, "DCS: Mirage F1.CE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: Mirage F1.EE")
        Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_MIRAGE2000
        '
        Me.MODULES_PANEL_JETS_MIRAGE2000.Controls.Add(Me.MODULES_JETS_MIRAGE2000_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_MIRAGE2000.Controls.Add(Me.MODULES_JETS_MIRAGE2000_CHECKBOX)
        Me.MODULES_PANEL_JETS_MIRAGE2000.Controls.Add(Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_MIRAGE2000.Controls.Add(Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_MIRAGE2000.Controls.Add(Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_MIRAGE2000.Controls.Add(Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_MIRAGE2000.Controls.Add(Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_MIRAGE2000.Controls.Add(Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_MIRAGE2000.Location = New System.Drawing.Point(1008, 879)
        Me.MODULES_PANEL_JETS_MIRAGE2000.Name = "MODULES_PANEL_JETS_MIRAGE2000"
        Me.MODULES_PANEL_JETS_MIRAGE2000.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_MIRAGE2000.TabIndex = 1537
        Me.MODULES_PANEL_JETS_MIRAGE2000.Tag = "DCS, RazBAM, Multi, Digital"
        '
        'MODULES_JETS_MIRAGE2000_LABEL_TITLE
        '
        Me.MODULES_JETS_MIRAGE2000_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGE2000_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGE2000_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGE2000_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_MIRAGE2000_LABEL_TITLE.Name = "MODULES_JETS_MIRAGE2000_LABEL_TITLE"
        Me.MODULES_JETS_MIRAGE2000_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_MIRAGE2000_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_MIRAGE2000_LABEL_TITLE.Text = "DCS: MIRAGE 2000"
        Me.MODULES_JETS_MIRAGE2000_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_MIRAGE2000_CHECKBOX
        '
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.Checked = False
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.Name = "MODULES_JETS_MIRAGE2000_CHECKBOX"
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.TabIndex = 1310
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.TabStop = False
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_MIRAGE2000_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGE2000_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_MIRAGE2000_BUTTON_INSTALL
        '
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.Name = "MODULES_JETS_MIRAGE2000_BUTTON_INSTALL"
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.TabIndex = 1328
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.Name = "MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL"
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.TabIndex = 1329
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIRAGE2000_BUTTON_MANUALS
        '
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.Name = "MODULES_JETS_MIRAGE2000_BUTTON_MANUALS"
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.TabIndex = 1330
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIRAGE2000_BUTTON_SHOP
        '
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIRAGE2000_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.Name = "MODULES_JETS_MIRAGE2000_BUTTON_SHOP"
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.TabIndex = 1331
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_MIRAGE2000_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIRAGE2000_BUTTON_STEAM
        '
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIRAGE2000_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.Name = "MODULES_JETS_MIRAGE2000_BUTTON_STEAM"
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.TabIndex = 1408
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_MIRAGE2000_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIRAGE2000_BUTTON_MAIN
        '
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_AIRCRAFT_MIRAGE2000
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.Name = "MODULES_JETS_MIRAGE2000_BUTTON_MAIN"
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.TabIndex = 1520
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN, "DCS: Mirage 2000C")
        Me.MODULES_JETS_MIRAGE2000_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_MIG15
        '
        Me.MODULES_PANEL_JETS_MIG15.Controls.Add(Me.MODULES_JETS_MIG15_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_MIG15.Controls.Add(Me.MODULES_JETS_MIG15_CHECKBOX)
        Me.MODULES_PANEL_JETS_MIG15.Controls.Add(Me.MODULES_JETS_MIG15_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_MIG15.Controls.Add(Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_MIG15.Controls.Add(Me.MODULES_JETS_MIG15_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_MIG15.Controls.Add(Me.MODULES_JETS_MIG15_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_MIG15.Controls.Add(Me.MODULES_JETS_MIG15_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_MIG15.Controls.Add(Me.MODULES_JETS_MIG15_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_MIG15.Location = New System.Drawing.Point(3, 1171)
        Me.MODULES_PANEL_JETS_MIG15.Name = "MODULES_PANEL_JETS_MIG15"
        Me.MODULES_PANEL_JETS_MIG15.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_MIG15.TabIndex = 1558
        Me.MODULES_PANEL_JETS_MIG15.Tag = "DCS, Belsimtek, Fighter, PostWar, MAC"
        '
        'MODULES_JETS_MIG15_LABEL_TITLE
        '
        Me.MODULES_JETS_MIG15_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG15_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG15_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG15_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_MIG15_LABEL_TITLE.Name = "MODULES_JETS_MIG15_LABEL_TITLE"
        Me.MODULES_JETS_MIG15_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_MIG15_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_MIG15_LABEL_TITLE.Text = "DCS: MIG-15BIS FAGOT"
        Me.MODULES_JETS_MIG15_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_MIG15_CHECKBOX
        '
        Me.MODULES_JETS_MIG15_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_MIG15_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG15_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_MIG15_CHECKBOX.Checked = False
        Me.MODULES_JETS_MIG15_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_MIG15_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_MIG15_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG15_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_MIG15_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_MIG15_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_MIG15_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_MIG15_CHECKBOX.Name = "MODULES_JETS_MIG15_CHECKBOX"
        Me.MODULES_JETS_MIG15_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_MIG15_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_MIG15_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_MIG15_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_MIG15_CHECKBOX.TabIndex = 1311
        Me.MODULES_JETS_MIG15_CHECKBOX.TabStop = False
        Me.MODULES_JETS_MIG15_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_MIG15_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG15_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_MIG15_BUTTON_INSTALL
        '
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG15_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.Name = "MODULES_JETS_MIG15_BUTTON_INSTALL"
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.TabIndex = 1332
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG15_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_MIG15_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIG15_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG15_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.Name = "MODULES_JETS_MIG15_BUTTON_UNINSTALL"
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.TabIndex = 1333
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_MIG15_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIG15_BUTTON_MANUALS
        '
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG15_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.Name = "MODULES_JETS_MIG15_BUTTON_MANUALS"
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.TabIndex = 1334
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG15_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_MIG15_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIG15_BUTTON_SHOP
        '
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG15_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.Name = "MODULES_JETS_MIG15_BUTTON_SHOP"
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.TabIndex = 1335
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG15_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_MIG15_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIG15_BUTTON_STEAM
        '
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG15_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.Name = "MODULES_JETS_MIG15_BUTTON_STEAM"
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.TabIndex = 1409
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG15_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_MIG15_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MIG15_BUTTON_MAIN
        '
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_AIRCRAFT_MIG15
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.Name = "MODULES_JETS_MIG15_BUTTON_MAIN"
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.TabIndex = 1521
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG15_BUTTON_MAIN, "DCS: MiG-15Bis Fagot")
        Me.MODULES_JETS_MIG15_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_FCS_MIG15
        '
        Me.MODULES_PANEL_JETS_FCS_MIG15.Controls.Add(Me.MODULES_JETS_FCS_MIG15_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_FCS_MIG15.Controls.Add(Me.MODULES_JETS_FCS_MIG15_CHECKBOX)
        Me.MODULES_PANEL_JETS_FCS_MIG15.Controls.Add(Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_FCS_MIG15.Controls.Add(Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_FCS_MIG15.Controls.Add(Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_FCS_MIG15.Controls.Add(Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_FCS_MIG15.Controls.Add(Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_FCS_MIG15.Controls.Add(Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_FCS_MIG15.Location = New System.Drawing.Point(204, 1171)
        Me.MODULES_PANEL_JETS_FCS_MIG15.Name = "MODULES_PANEL_JETS_FCS_MIG15"
        Me.MODULES_PANEL_JETS_FCS_MIG15.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_FCS_MIG15.TabIndex = 1704
        Me.MODULES_PANEL_JETS_FCS_MIG15.Tag = "FCS, Belsimtek, Fighter, PostWar"
        '
        'MODULES_JETS_FCS_MIG15_LABEL_TITLE
        '
        Me.MODULES_JETS_FCS_MIG15_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_MIG15_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_MIG15_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_MIG15_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_FCS_MIG15_LABEL_TITLE.Name = "MODULES_JETS_FCS_MIG15_LABEL_TITLE"
        Me.MODULES_JETS_FCS_MIG15_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_FCS_MIG15_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_FCS_MIG15_LABEL_TITLE.Text = "FCS: MIG-15BIS FAGOT"
        Me.MODULES_JETS_FCS_MIG15_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_FCS_MIG15_CHECKBOX
        '
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.Checked = False
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.Name = "MODULES_JETS_FCS_MIG15_CHECKBOX"
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.TabIndex = 1311
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.TabStop = False
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_FCS_MIG15_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_MIG15_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_FCS_MIG15_BUTTON_INSTALL
        '
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.Name = "MODULES_JETS_FCS_MIG15_BUTTON_INSTALL"
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.TabIndex = 1332
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.Name = "MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL"
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.TabIndex = 1333
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FCS_MIG15_BUTTON_MANUALS
        '
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.Name = "MODULES_JETS_FCS_MIG15_BUTTON_MANUALS"
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.TabIndex = 1334
    End Sub

End Class
