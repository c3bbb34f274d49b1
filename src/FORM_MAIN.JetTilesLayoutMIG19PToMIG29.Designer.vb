Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_MIG15_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.Name = "MODULES_JETS_FCS_MIG15_BUTTON_SHOP"
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.TabIndex = 1335
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_FCS_MIG15_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_FCS_MIG15_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.Name = "MODULES_JETS_FCS_MIG15_BUTTON_STEAM"
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.TabIndex = 1409
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_FCS_MIG15_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.BackColor = Global.System.Drawing.SystemColors.Control
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MIG15
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.BackgroundImageLayout = Global.System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.Cursor = Global.System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.FlatStyle = Global.System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.Font = New Global.System.Drawing.Font("Segoe UI", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.ForeColor = Global.System.Drawing.Color.Black
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.ImageAlign = Global.System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.Name = "MODULES_JETS_FCS_MIG15_BUTTON_MAIN"
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.TabIndex = 1521
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN, "DCS: MiG-15Bis Fagot")
        Me.MODULES_JETS_FCS_MIG15_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_JETS_MIG19.Controls.Add(Me.MODULES_JETS_MIG19P_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_MIG19.Controls.Add(Me.MODULES_JETS_MIG19_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_MIG19.Controls.Add(Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_MIG19.Controls.Add(Me.MODULES_JETS_MIG19_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_MIG19.Controls.Add(Me.MODULES_JETS_MIG19_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_MIG19.Controls.Add(Me.MODULES_JETS_MIG19_CHECKBOX)
        Me.MODULES_PANEL_JETS_MIG19.Controls.Add(Me.MODULES_JETS_MIG19_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_MIG19.Controls.Add(Me.MODULES_JETS_MIG19_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_MIG19.Location = New System.Drawing.Point(405, 1171)
        Me.MODULES_PANEL_JETS_MIG19.Name = "MODULES_PANEL_JETS_MIG19"
        Me.MODULES_PANEL_JETS_MIG19.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_MIG19.TabIndex = 1535
        Me.MODULES_PANEL_JETS_MIG19.Tag = "DCS, RazBAM, Fighter, PostWar"
        Me.MODULES_JETS_MIG19P_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG19P_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG19P_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG19P_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_MIG19P_LABEL_TITLE.Name = "MODULES_JETS_MIG19P_LABEL_TITLE"
        Me.MODULES_JETS_MIG19P_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_MIG19P_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_MIG19P_LABEL_TITLE.Text = "DCS: MIG-19P FARMER"
        Me.MODULES_JETS_MIG19P_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG19_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.Name = "MODULES_JETS_MIG19_BUTTON_INSTALL"
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.TabIndex = 1348
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG19_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_MIG19_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG19_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.Name = "MODULES_JETS_MIG19_BUTTON_UNINSTALL"
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.TabIndex = 1349
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_MIG19_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG19_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.Name = "MODULES_JETS_MIG19_BUTTON_MANUALS"
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.TabIndex = 1350
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG19_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_MIG19_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG19_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.Name = "MODULES_JETS_MIG19_BUTTON_SHOP"
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.TabIndex = 1351
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG19_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_MIG19_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG19_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_MIG19_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG19_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_MIG19_CHECKBOX.Checked = False
        Me.MODULES_JETS_MIG19_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_MIG19_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_MIG19_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG19_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_MIG19_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_MIG19_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_MIG19_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_MIG19_CHECKBOX.Name = "MODULES_JETS_MIG19_CHECKBOX"
        Me.MODULES_JETS_MIG19_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_MIG19_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_MIG19_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_MIG19_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_MIG19_CHECKBOX.TabIndex = 1337
        Me.MODULES_JETS_MIG19_CHECKBOX.TabStop = False
        Me.MODULES_JETS_MIG19_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_MIG19_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG19_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG19_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.Name = "MODULES_JETS_MIG19_BUTTON_STEAM"
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.TabIndex = 1410
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG19_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_MIG19_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.BackColor = Global.System.Drawing.SystemColors.Control
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MIG19P
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.BackgroundImageLayout = Global.System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.Cursor = Global.System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.FlatStyle = Global.System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.Font = New Global.System.Drawing.Font("Segoe UI", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.ForeColor = Global.System.Drawing.Color.Black
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.ImageAlign = Global.System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.Name = "MODULES_JETS_MIG19_BUTTON_MAIN"
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.TabIndex = 1522
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG19_BUTTON_MAIN, "DCS: MiG-19P Farmer")
        Me.MODULES_JETS_MIG19_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_JETS_MIG21.Controls.Add(Me.MODULES_JETS_MIG21_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_MIG21.Controls.Add(Me.MODULES_JETS_MIG21_CHECKBOX)
        Me.MODULES_PANEL_JETS_MIG21.Controls.Add(Me.MODULES_JETS_MIG21_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_MIG21.Controls.Add(Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_MIG21.Controls.Add(Me.MODULES_JETS_MIG21_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_MIG21.Controls.Add(Me.MODULES_JETS_MIG21_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_MIG21.Controls.Add(Me.MODULES_JETS_MIG21_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_MIG21.Controls.Add(Me.MODULES_JETS_MIG21_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_MIG21.Location = New System.Drawing.Point(606, 1171)
        Me.MODULES_PANEL_JETS_MIG21.Name = "MODULES_PANEL_JETS_MIG21"
        Me.MODULES_PANEL_JETS_MIG21.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_MIG21.TabIndex = 1534
        Me.MODULES_PANEL_JETS_MIG21.Tag = "DCS, Magnitude3, Fighter, PostWar, MAC"
        Me.MODULES_JETS_MIG21_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG21_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG21_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG21_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_MIG21_LABEL_TITLE.Name = "MODULES_JETS_MIG21_LABEL_TITLE"
        Me.MODULES_JETS_MIG21_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_MIG21_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_MIG21_LABEL_TITLE.Text = "DCS: MIG-21BIS FISHBED"
        Me.MODULES_JETS_MIG21_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_JETS_MIG21_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_MIG21_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG21_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_MIG21_CHECKBOX.Checked = False
        Me.MODULES_JETS_MIG21_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_MIG21_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_MIG21_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG21_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_MIG21_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_MIG21_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_MIG21_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_MIG21_CHECKBOX.Name = "MODULES_JETS_MIG21_CHECKBOX"
        Me.MODULES_JETS_MIG21_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_MIG21_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_MIG21_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_MIG21_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_MIG21_CHECKBOX.TabIndex = 1343
        Me.MODULES_JETS_MIG21_CHECKBOX.TabStop = False
        Me.MODULES_JETS_MIG21_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_MIG21_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG21_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG21_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.Name = "MODULES_JETS_MIG21_BUTTON_INSTALL"
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.TabIndex = 1352
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG21_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_MIG21_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG21_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.Name = "MODULES_JETS_MIG21_BUTTON_UNINSTALL"
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.TabIndex = 1353
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_MIG21_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG21_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.Name = "MODULES_JETS_MIG21_BUTTON_MANUALS"
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.TabIndex = 1354
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG21_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_MIG21_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG21_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.Name = "MODULES_JETS_MIG21_BUTTON_SHOP"
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.TabIndex = 1355
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG21_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_MIG21_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG21_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.Name = "MODULES_JETS_MIG21_BUTTON_STEAM"
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.TabIndex = 1411
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG21_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_MIG21_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.BackColor = Global.System.Drawing.SystemColors.Control
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MIG21
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.BackgroundImageLayout = Global.System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.Cursor = Global.System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.FlatStyle = Global.System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.Font = New Global.System.Drawing.Font("Segoe UI", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.ForeColor = Global.System.Drawing.Color.Black
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.ImageAlign = Global.System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.Name = "MODULES_JETS_MIG21_BUTTON_MAIN"
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.TabIndex = 1523
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG21_BUTTON_MAIN, "DCS: MiG-21Bis Fishbed")
        Me.MODULES_JETS_MIG21_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_JETS_MIG29.Controls.Add(Me.MODULES_JETS_MIG29_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_MIG29.Controls.Add(Me.MODULES_JETS_MIG29_CHECKBOX)
        Me.MODULES_PANEL_JETS_MIG29.Controls.Add(Me.MODULES_JETS_MIG29_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_MIG29.Controls.Add(Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_MIG29.Controls.Add(Me.MODULES_JETS_MIG29_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_MIG29.Controls.Add(Me.MODULES_JETS_MIG29_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_MIG29.Controls.Add(Me.MODULES_JETS_MIG29_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_MIG29.Controls.Add(Me.MODULES_JETS_MIG29_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_MIG29.Location = New System.Drawing.Point(807, 1171)
        Me.MODULES_PANEL_JETS_MIG29.Name = "MODULES_PANEL_JETS_MIG29"
        Me.MODULES_PANEL_JETS_MIG29.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_MIG29.TabIndex = 1533
        Me.MODULES_PANEL_JETS_MIG29.Tag = "FC3, Eagle Dynamics, Fighter, PostWar, MAC"
        Me.MODULES_JETS_MIG29_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG29_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG29_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG29_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_MIG29_LABEL_TITLE.Name = "MODULES_JETS_MIG29_LABEL_TITLE"
        Me.MODULES_JETS_MIG29_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_MIG29_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_MIG29_LABEL_TITLE.Text = "FCS: MIG-29 FULCRUM"
        Me.MODULES_JETS_MIG29_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_JETS_MIG29_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_MIG29_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG29_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_MIG29_CHECKBOX.Checked = False
        Me.MODULES_JETS_MIG29_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_MIG29_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_MIG29_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG29_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_MIG29_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_MIG29_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_MIG29_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_MIG29_CHECKBOX.Name = "MODULES_JETS_MIG29_CHECKBOX"
        Me.MODULES_JETS_MIG29_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_MIG29_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_MIG29_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_MIG29_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_MIG29_CHECKBOX.TabIndex = 1344
        Me.MODULES_JETS_MIG29_CHECKBOX.TabStop = False
        Me.MODULES_JETS_MIG29_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_MIG29_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG29_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG29_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.Name = "MODULES_JETS_MIG29_BUTTON_INSTALL"
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.TabIndex = 1356
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG29_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_MIG29_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG29_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.Name = "MODULES_JETS_MIG29_BUTTON_UNINSTALL"
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.TabIndex = 1357
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_MIG29_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG29_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.Name = "MODULES_JETS_MIG29_BUTTON_MANUALS"
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.TabIndex = 1358
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG29_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_MIG29_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG29_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.Name = "MODULES_JETS_MIG29_BUTTON_STEAM"
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.TabIndex = 1412
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG29_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_MIG29_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MIG29_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.Location = New System.Drawing.Point(98, 264)
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.Name = "MODULES_JETS_MIG29_BUTTON_SHOP"
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.TabIndex = 1359
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG29_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_MIG29_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.BackColor = Global.System.Drawing.SystemColors.Control
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MIG29
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.BackgroundImageLayout = Global.System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.Cursor = Global.System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.FlatStyle = Global.System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.Font = New Global.System.Drawing.Font("Segoe UI", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.ForeColor = Global.System.Drawing.Color.Black
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.ImageAlign = Global.System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.Name = "MODULES_JETS_MIG29_BUTTON_MAIN"
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.TabIndex = 1524
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MIG29_BUTTON_MAIN, "FC3: MiG-29A Fulcrum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FC3: MiG-29G Fulcrum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FC3: MiG-29S Fulcrum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Included in Flaming Cli" &
        "ffs III Module)")
        Me.MODULES_JETS_MIG29_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_JETS_SU25A.Controls.Add(Me.MODULES_JETS_SU25A_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_SU25A.Controls.Add(Me.MODULES_JETS_SU25A_CHECKBOX)
        Me.MODULES_PANEL_JETS_SU25A.Controls.Add(Me.MODULES_JETS_SU25A_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_SU25A.Controls.Add(Me.MODULES_JETS_SU25A_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_SU25A.Controls.Add(Me.MODULES_JETS_SU25A_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_SU25A.Controls.Add(Me.MODULES_JETS_SU25A_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_SU25A.Controls.Add(Me.MODULES_JETS_SU25A_BUTTON_SHOP)
    End Sub

End Class
