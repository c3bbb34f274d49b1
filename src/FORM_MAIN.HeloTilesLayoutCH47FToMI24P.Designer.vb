Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart27()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_PANEL_HELICOPTERS_CH47F.Name = "MODULES_PANEL_HELICOPTERS_CH47F"
        Me.MODULES_PANEL_HELICOPTERS_CH47F.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_HELICOPTERS_CH47F.TabIndex = 1497
        Me.MODULES_PANEL_HELICOPTERS_CH47F.Tag = "DCS, Eagle Dynamics, UTILITY, Digital"
        '
        'MODULES_ROTARYWING_CH47F_LABEL_TITLE
        '
        Me.MODULES_ROTARYWING_CH47F_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_CH47F_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_CH47F_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_CH47F_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_ROTARYWING_CH47F_LABEL_TITLE.Name = "MODULES_ROTARYWING_CH47F_LABEL_TITLE"
        Me.MODULES_ROTARYWING_CH47F_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_ROTARYWING_CH47F_LABEL_TITLE.TabIndex = 1698
        Me.MODULES_ROTARYWING_CH47F_LABEL_TITLE.Text = "DCS: CH-47F CHINOOK"
        Me.MODULES_ROTARYWING_CH47F_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_ROTARYWING_CH47F_BUTTON_INSTALL
        '
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.Name = "MODULES_ROTARYWING_CH47F_BUTTON_INSTALL"
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.TabIndex = 1168
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.TabStop = False
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL, "Install Module")
        Me.MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL
        '
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.Name = "MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL"
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.TabIndex = 1169
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_CH47F_BUTTON_MANUALS
        '
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.Name = "MODULES_ROTARYWING_CH47F_BUTTON_MANUALS"
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.TabIndex = 1170
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.TabStop = False
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_CH47F_BUTTON_SHOP
        '
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_CH47F_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.Name = "MODULES_ROTARYWING_CH47F_BUTTON_SHOP"
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.TabIndex = 1171
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.TabStop = False
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_ROTARYWING_CH47F_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_CH47F_CHECKBOX
        '
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.Checked = False
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.Name = "MODULES_ROTARYWING_CH47F_CHECKBOX"
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.TabIndex = 506
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.TabStop = False
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_ROTARYWING_CH47F_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_CH47F_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_ROTARYWING_CH47F_BUTTON_STEAM
        '
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_CH47F_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.Name = "MODULES_ROTARYWING_CH47F_BUTTON_STEAM"
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.TabIndex = 1198
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.TabStop = False
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_ROTARYWING_CH47F_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_CH47F_BUTTON_MAIN
        '
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_CH47F
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.Name = "MODULES_ROTARYWING_CH47F_BUTTON_MAIN"
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.TabIndex = 1490
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.TabStop = False
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN, "DCS: CH-47F Chinook")
        Me.MODULES_ROTARYWING_CH47F_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_HELICOPTERS_KA50_V2
        '
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.Controls.Add(Me.MODULES_ROTARYWING_KA50V2_LABEL_TITLE)
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.Controls.Add(Me.MODULES_ROTARYWING_KA50V2_CHECKBOX)
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.Controls.Add(Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL)
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.Controls.Add(Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.Controls.Add(Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS)
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.Controls.Add(Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP)
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.Controls.Add(Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM)
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.Controls.Add(Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN)
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.Location = New System.Drawing.Point(405, 3)
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.Name = "MODULES_PANEL_HELICOPTERS_KA50_V2"
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.TabIndex = 1493
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.Tag = "DCS, Eagle Dynamics, Attack, Digital"
        '
        'MODULES_ROTARYWING_KA50V2_LABEL_TITLE
        '
        Me.MODULES_ROTARYWING_KA50V2_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V2_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V2_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V2_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_ROTARYWING_KA50V2_LABEL_TITLE.Name = "MODULES_ROTARYWING_KA50V2_LABEL_TITLE"
        Me.MODULES_ROTARYWING_KA50V2_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_ROTARYWING_KA50V2_LABEL_TITLE.TabIndex = 1698
        Me.MODULES_ROTARYWING_KA50V2_LABEL_TITLE.Text = "DCS: KA-50 HOKUM A v2.0"
        Me.MODULES_ROTARYWING_KA50V2_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_ROTARYWING_KA50V2_CHECKBOX
        '
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.Checked = False
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.Name = "MODULES_ROTARYWING_KA50V2_CHECKBOX"
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.TabIndex = 536
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.TabStop = False
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_ROTARYWING_KA50V2_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V2_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL
        '
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.Name = "MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL"
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.TabIndex = 1172
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.TabStop = False
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL, "Install Module")
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL
        '
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.Name = "MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL"
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.TabIndex = 1173
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS
        '
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.Name = "MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS"
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.TabIndex = 1174
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.TabStop = False
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_KA50V2_BUTTON_SHOP
        '
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.Name = "MODULES_ROTARYWING_KA50V2_BUTTON_SHOP"
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.TabIndex = 1175
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.TabStop = False
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_KA50V2_BUTTON_STEAM
        '
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.Name = "MODULES_ROTARYWING_KA50V2_BUTTON_STEAM"
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.TabIndex = 1199
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.TabStop = False
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_KA50V2_BUTTON_MAIN
        '
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_KA50V2
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.Name = "MODULES_ROTARYWING_KA50V2_BUTTON_MAIN"
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.TabIndex = 1489
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.TabStop = False
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN, "DCS: Ka-50 Hokum A v2.0")
        Me.MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_HELICOPTERS_KA50V3
        '
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.Controls.Add(Me.MODULES_ROTARYWING_KA50V3_LABEL_TITLE)
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.Controls.Add(Me.MODULES_ROTARYWING_KA50V3_CHECKBOX)
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.Controls.Add(Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL)
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.Controls.Add(Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.Controls.Add(Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS)
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.Controls.Add(Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP)
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.Controls.Add(Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM)
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.Controls.Add(Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN)
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.Location = New System.Drawing.Point(606, 3)
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.Name = "MODULES_PANEL_HELICOPTERS_KA50V3"
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.TabIndex = 1495
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.Tag = "DCS, Eagle Dynamics, Attack, Digital"
        '
        'MODULES_ROTARYWING_KA50V3_LABEL_TITLE
        '
        Me.MODULES_ROTARYWING_KA50V3_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V3_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V3_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V3_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_ROTARYWING_KA50V3_LABEL_TITLE.Name = "MODULES_ROTARYWING_KA50V3_LABEL_TITLE"
        Me.MODULES_ROTARYWING_KA50V3_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_ROTARYWING_KA50V3_LABEL_TITLE.TabIndex = 1698
        Me.MODULES_ROTARYWING_KA50V3_LABEL_TITLE.Text = "DCS: KA-50 HOKUM A v3.0"
        Me.MODULES_ROTARYWING_KA50V3_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_ROTARYWING_KA50V3_CHECKBOX
        '
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.Checked = False
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.Name = "MODULES_ROTARYWING_KA50V3_CHECKBOX"
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.TabIndex = 1193
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.TabStop = False
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_ROTARYWING_KA50V3_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V3_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL
        '
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.Name = "MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL"
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.TabIndex = 1194
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.TabStop = False
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL, "Install Module")
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL
        '
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.Name = "MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL"
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.TabIndex = 1195
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS
        '
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.Name = "MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS"
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.TabIndex = 1196
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.TabStop = False
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_KA50V3_BUTTON_SHOP
        '
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.Name = "MODULES_ROTARYWING_KA50V3_BUTTON_SHOP"
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.TabIndex = 1197
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.TabStop = False
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_KA50V3_BUTTON_STEAM
        '
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.Name = "MODULES_ROTARYWING_KA50V3_BUTTON_STEAM"
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.TabIndex = 1200
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.TabStop = False
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_ROTARYWING_KA50V3_BUTTON_MAIN
        '
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_KA50V3
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.Name = "MODULES_ROTARYWING_KA50V3_BUTTON_MAIN"
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.TabIndex = 1488
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.TabStop = False
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN, "DCS: Ka-50 Hokum A v3.0")
        Me.MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_HELICOPTERS_MI24P
        '
        Me.MODULES_PANEL_HELICOPTERS_MI24P.Controls.Add(Me.MODULES_ROTARYWING_MI24P_LABEL_TITLE)
        Me.MODULES_PANEL_HELICOPTERS_MI24P.Controls.Add(Me.MODULES_ROTARYWING_MI24P_CHECKBOX)
        Me.MODULES_PANEL_HELICOPTERS_MI24P.Controls.Add(Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL)
        Me.MODULES_PANEL_HELICOPTERS_MI24P.Controls.Add(Me.MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_HELICOPTERS_MI24P.Controls.Add(Me.MODULES_ROTARYWING_MI24P_BUTTON_MANUALS)
        Me.MODULES_PANEL_HELICOPTERS_MI24P.Controls.Add(Me.MODULES_ROTARYWING_MI24P_BUTTON_STEAM)
        Me.MODULES_PANEL_HELICOPTERS_MI24P.Controls.Add(Me.MODULES_ROTARYWING_MI24P_BUTTON_SHOP)
        Me.MODULES_PANEL_HELICOPTERS_MI24P.Controls.Add(Me.MODULES_ROTARYWING_MI24P_BUTTON_MAIN)
        Me.MODULES_PANEL_HELICOPTERS_MI24P.Location = New System.Drawing.Point(807, 3)
        Me.MODULES_PANEL_HELICOPTERS_MI24P.Name = "MODULES_PANEL_HELICOPTERS_MI24P"
        Me.MODULES_PANEL_HELICOPTERS_MI24P.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_HELICOPTERS_MI24P.TabIndex = 1495
        Me.MODULES_PANEL_HELICOPTERS_MI24P.Tag = "DCS, Eagle Dynamics, Gunship, PostWar"
        '
        'MODULES_ROTARYWING_MI24P_LABEL_TITLE
        '
        Me.MODULES_ROTARYWING_MI24P_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI24P_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_MI24P_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_MI24P_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_ROTARYWING_MI24P_LABEL_TITLE.Name = "MODULES_ROTARYWING_MI24P_LABEL_TITLE"
        Me.MODULES_ROTARYWING_MI24P_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_ROTARYWING_MI24P_LABEL_TITLE.TabIndex = 1698
        Me.MODULES_ROTARYWING_MI24P_LABEL_TITLE.Text = "DCS: MI-24P HIND"
        Me.MODULES_ROTARYWING_MI24P_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_ROTARYWING_MI24P_CHECKBOX
        '
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.Checked = False
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.Name = "MODULES_ROTARYWING_MI24P_CHECKBOX"
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.TabIndex = 541
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.TabStop = False
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_ROTARYWING_MI24P_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_MI24P_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_ROTARYWING_MI24P_BUTTON_INSTALL
        '
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
    End Sub

End Class
