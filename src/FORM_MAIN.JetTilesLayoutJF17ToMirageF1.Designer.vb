Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.Location = New System.Drawing.Point(121, 264)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.Name = "MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM"
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.TabIndex = 1403
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN
        '
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_FC24
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.Name = "MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN"
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.TabIndex = 1515
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN, resources.GetString("MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.ToolTip"))
        Me.MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_JF17
        '
        Me.MODULES_PANEL_JETS_JF17.Controls.Add(Me.MODULES_JETS_JF17_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_JF17.Controls.Add(Me.MODULES_JETS_JF17_CHECKBOX)
        Me.MODULES_PANEL_JETS_JF17.Controls.Add(Me.MODULES_JETS_JF17_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_JF17.Controls.Add(Me.MODULES_JETS_JF17_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_JF17.Controls.Add(Me.MODULES_JETS_JF17_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_JF17.Controls.Add(Me.MODULES_JETS_JF17_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_JF17.Controls.Add(Me.MODULES_JETS_JF17_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_JF17.Controls.Add(Me.MODULES_JETS_JF17_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_JF17.Location = New System.Drawing.Point(204, 879)
        Me.MODULES_PANEL_JETS_JF17.Name = "MODULES_PANEL_JETS_JF17"
        Me.MODULES_PANEL_JETS_JF17.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_JF17.TabIndex = 1541
        Me.MODULES_PANEL_JETS_JF17.Tag = "DCS, Deka, Multi, Digital"
        '
        'MODULES_JETS_JF17_LABEL_TITLE
        '
        Me.MODULES_JETS_JF17_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_JF17_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_JF17_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_JF17_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_JF17_LABEL_TITLE.Name = "MODULES_JETS_JF17_LABEL_TITLE"
        Me.MODULES_JETS_JF17_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_JF17_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_JF17_LABEL_TITLE.Text = "DCS: JF-17 THUNDER"
        Me.MODULES_JETS_JF17_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_JF17_CHECKBOX
        '
        Me.MODULES_JETS_JF17_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_JF17_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_JF17_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_JF17_CHECKBOX.Checked = False
        Me.MODULES_JETS_JF17_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_JF17_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_JF17_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_JF17_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_JF17_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_JF17_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_JF17_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_JF17_CHECKBOX.Name = "MODULES_JETS_JF17_CHECKBOX"
        Me.MODULES_JETS_JF17_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_JF17_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_JF17_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_JF17_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_JF17_CHECKBOX.TabIndex = 1307
        Me.MODULES_JETS_JF17_CHECKBOX.TabStop = False
        Me.MODULES_JETS_JF17_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_JF17_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_JF17_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_JF17_BUTTON_INSTALL
        '
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_JF17_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.Name = "MODULES_JETS_JF17_BUTTON_INSTALL"
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.TabIndex = 1316
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_JF17_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_JF17_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_JF17_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_JF17_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.Name = "MODULES_JETS_JF17_BUTTON_UNINSTALL"
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.TabIndex = 1317
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_JF17_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_JF17_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_JF17_BUTTON_MANUALS
        '
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_JF17_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.Name = "MODULES_JETS_JF17_BUTTON_MANUALS"
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.TabIndex = 1318
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_JF17_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_JF17_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_JF17_BUTTON_SHOP
        '
        Me.MODULES_JETS_JF17_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_JF17_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_JF17_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_JF17_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_JF17_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_JF17_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_JF17_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_JF17_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_JF17_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_JF17_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_JF17_BUTTON_SHOP.Name = "MODULES_JETS_JF17_BUTTON_SHOP"
        Me.MODULES_JETS_JF17_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_JF17_BUTTON_SHOP.TabIndex = 1319
        Me.MODULES_JETS_JF17_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_JF17_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_JF17_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_JF17_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_JF17_BUTTON_STEAM
        '
        Me.MODULES_JETS_JF17_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_JF17_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_JF17_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_JF17_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_JF17_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_JF17_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_JF17_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_JF17_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_JF17_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_JF17_BUTTON_STEAM.Location = New System.Drawing.Point(121, 264)
        Me.MODULES_JETS_JF17_BUTTON_STEAM.Name = "MODULES_JETS_JF17_BUTTON_STEAM"
        Me.MODULES_JETS_JF17_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_JF17_BUTTON_STEAM.TabIndex = 1404
        Me.MODULES_JETS_JF17_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_JF17_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_JF17_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_JF17_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_JF17_BUTTON_MAIN
        '
        Me.MODULES_JETS_JF17_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_JF17_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_JF17
        Me.MODULES_JETS_JF17_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_JF17_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_JF17_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_JF17_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MODULES_JETS_JF17_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_JF17_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_JF17_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_JF17_BUTTON_MAIN.Name = "MODULES_JETS_JF17_BUTTON_MAIN"
        Me.MODULES_JETS_JF17_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_JF17_BUTTON_MAIN.TabIndex = 1516
        Me.MODULES_JETS_JF17_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_JF17_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_JF17_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_JF17_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_JF17_BUTTON_MAIN, "DCS: JF-17 Thunder")
        Me.MODULES_JETS_JF17_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_L39
        '
        Me.MODULES_PANEL_JETS_L39.Controls.Add(Me.MODULES_JETS_L39_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_L39.Controls.Add(Me.MODULES_JETS_L39_CHECKBOX)
        Me.MODULES_PANEL_JETS_L39.Controls.Add(Me.MODULES_JETS_L39_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_L39.Controls.Add(Me.MODULES_JETS_L39_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_L39.Controls.Add(Me.MODULES_JETS_L39_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_L39.Controls.Add(Me.MODULES_JETS_L39_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_L39.Controls.Add(Me.MODULES_JETS_L39_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_L39.Controls.Add(Me.MODULES_JETS_L39_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_L39.Location = New System.Drawing.Point(405, 879)
        Me.MODULES_PANEL_JETS_L39.Name = "MODULES_PANEL_JETS_L39"
        Me.MODULES_PANEL_JETS_L39.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_L39.TabIndex = 1540
        Me.MODULES_PANEL_JETS_L39.Tag = "DCS, Eagle Dynamics, LT-ATK, PostWar, MAC"
        '
        'MODULES_JETS_L39_LABEL_TITLE
        '
        Me.MODULES_JETS_L39_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_L39_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_L39_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_L39_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_L39_LABEL_TITLE.Name = "MODULES_JETS_L39_LABEL_TITLE"
        Me.MODULES_JETS_L39_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_L39_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_L39_LABEL_TITLE.Text = "DCS: L-39 ALBATROS"
        Me.MODULES_JETS_L39_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_L39_CHECKBOX
        '
        Me.MODULES_JETS_L39_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_L39_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_L39_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_L39_CHECKBOX.Checked = False
        Me.MODULES_JETS_L39_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_L39_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_L39_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_L39_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_L39_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_L39_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_L39_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_L39_CHECKBOX.Name = "MODULES_JETS_L39_CHECKBOX"
        Me.MODULES_JETS_L39_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_L39_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_L39_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_L39_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_L39_CHECKBOX.TabIndex = 1308
        Me.MODULES_JETS_L39_CHECKBOX.TabStop = False
        Me.MODULES_JETS_L39_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_L39_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_L39_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_L39_BUTTON_INSTALL
        '
        Me.MODULES_JETS_L39_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_L39_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_L39_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_L39_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_L39_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_L39_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_L39_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_L39_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_L39_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_L39_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_L39_BUTTON_INSTALL.Name = "MODULES_JETS_L39_BUTTON_INSTALL"
        Me.MODULES_JETS_L39_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_L39_BUTTON_INSTALL.TabIndex = 1320
        Me.MODULES_JETS_L39_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_L39_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_L39_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_L39_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_L39_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_L39_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.Name = "MODULES_JETS_L39_BUTTON_UNINSTALL"
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.TabIndex = 1321
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_L39_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_L39_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_L39_BUTTON_MANUALS
        '
        Me.MODULES_JETS_L39_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_L39_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_L39_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_L39_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_L39_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_L39_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_L39_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_L39_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_L39_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_L39_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_L39_BUTTON_MANUALS.Name = "MODULES_JETS_L39_BUTTON_MANUALS"
        Me.MODULES_JETS_L39_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_L39_BUTTON_MANUALS.TabIndex = 1322
        Me.MODULES_JETS_L39_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_L39_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_L39_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_L39_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_L39_BUTTON_SHOP
        '
        Me.MODULES_JETS_L39_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_L39_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_L39_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_L39_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_L39_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_L39_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_L39_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_L39_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_L39_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_L39_BUTTON_SHOP.Location = New System.Drawing.Point(98, 264)
        Me.MODULES_JETS_L39_BUTTON_SHOP.Name = "MODULES_JETS_L39_BUTTON_SHOP"
        Me.MODULES_JETS_L39_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_L39_BUTTON_SHOP.TabIndex = 1323
        Me.MODULES_JETS_L39_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_L39_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_L39_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_L39_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_L39_BUTTON_STEAM
        '
        Me.MODULES_JETS_L39_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_L39_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_L39_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_L39_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_L39_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_L39_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_L39_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_L39_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_L39_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_L39_BUTTON_STEAM.Location = New System.Drawing.Point(121, 264)
        Me.MODULES_JETS_L39_BUTTON_STEAM.Name = "MODULES_JETS_L39_BUTTON_STEAM"
        Me.MODULES_JETS_L39_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_L39_BUTTON_STEAM.TabIndex = 1405
        Me.MODULES_JETS_L39_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_L39_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_L39_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_L39_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_L39_BUTTON_MAIN
        '
        Me.MODULES_JETS_L39_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_L39_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_L39CZA
        Me.MODULES_JETS_L39_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_L39_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_L39_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_L39_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_L39_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_L39_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_L39_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_L39_BUTTON_MAIN.Name = "MODULES_JETS_L39_BUTTON_MAIN"
        Me.MODULES_JETS_L39_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_L39_BUTTON_MAIN.TabIndex = 1517
        Me.MODULES_JETS_L39_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_L39_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_L39_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_L39_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_L39_BUTTON_MAIN, "DCS: L-39C Albatros" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: L-39ZA Albatros")
        Me.MODULES_JETS_L39_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_MB339
        '
        Me.MODULES_PANEL_JETS_MB339.Controls.Add(Me.MODULES_JETS_MB339_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_MB339.Controls.Add(Me.MODULES_JETS_MB339_CHECKBOX)
        Me.MODULES_PANEL_JETS_MB339.Controls.Add(Me.MODULES_JETS_MB339_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_MB339.Controls.Add(Me.MODULES_JETS_MB339_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_MB339.Controls.Add(Me.MODULES_JETS_MB339_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_MB339.Controls.Add(Me.MODULES_JETS_MB339_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_MB339.Controls.Add(Me.MODULES_JETS_MB339_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_MB339.Controls.Add(Me.MODULES_JETS_MB339_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_MB339.Location = New System.Drawing.Point(606, 879)
        Me.MODULES_PANEL_JETS_MB339.Name = "MODULES_PANEL_JETS_MB339"
        Me.MODULES_PANEL_JETS_MB339.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_MB339.TabIndex = 1539
        Me.MODULES_PANEL_JETS_MB339.Tag = "DCS, IndiaFoxtEcho, LT-ATK, PostWar"
        '
        'MODULES_JETS_MB339_LABEL_TITLE
        '
        Me.MODULES_JETS_MB339_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MB339_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MB339_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MB339_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_MB339_LABEL_TITLE.Name = "MODULES_JETS_MB339_LABEL_TITLE"
        Me.MODULES_JETS_MB339_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_MB339_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_MB339_LABEL_TITLE.Text = "DCS: MB-339"
        Me.MODULES_JETS_MB339_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_MB339_CHECKBOX
        '
        Me.MODULES_JETS_MB339_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_MB339_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_MB339_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_MB339_CHECKBOX.Checked = False
        Me.MODULES_JETS_MB339_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_MB339_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_MB339_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MB339_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_MB339_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_MB339_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_MB339_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_MB339_CHECKBOX.Name = "MODULES_JETS_MB339_CHECKBOX"
        Me.MODULES_JETS_MB339_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_MB339_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_MB339_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_MB339_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_MB339_CHECKBOX.TabIndex = 1379
        Me.MODULES_JETS_MB339_CHECKBOX.TabStop = False
        Me.MODULES_JETS_MB339_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_MB339_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MB339_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_MB339_BUTTON_INSTALL
        '
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MB339_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.Name = "MODULES_JETS_MB339_BUTTON_INSTALL"
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.TabIndex = 1380
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MB339_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_MB339_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MB339_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MB339_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.Name = "MODULES_JETS_MB339_BUTTON_UNINSTALL"
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.TabIndex = 1381
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MB339_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_MB339_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MB339_BUTTON_MANUALS
        '
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MB339_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.Name = "MODULES_JETS_MB339_BUTTON_MANUALS"
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.TabIndex = 1382
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MB339_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_MB339_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MB339_BUTTON_SHOP
        '
        Me.MODULES_JETS_MB339_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MB339_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MB339_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MB339_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MB339_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MB339_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MB339_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MB339_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MB339_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MB339_BUTTON_SHOP.Location = New System.Drawing.Point(98, 264)
        Me.MODULES_JETS_MB339_BUTTON_SHOP.Name = "MODULES_JETS_MB339_BUTTON_SHOP"
        Me.MODULES_JETS_MB339_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MB339_BUTTON_SHOP.TabIndex = 1383
        Me.MODULES_JETS_MB339_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_MB339_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MB339_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_MB339_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MB339_BUTTON_STEAM
        '
        Me.MODULES_JETS_MB339_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_MB339_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_MB339_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_MB339_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_MB339_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MB339_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_MB339_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MB339_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MB339_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MB339_BUTTON_STEAM.Location = New System.Drawing.Point(121, 264)
        Me.MODULES_JETS_MB339_BUTTON_STEAM.Name = "MODULES_JETS_MB339_BUTTON_STEAM"
        Me.MODULES_JETS_MB339_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_MB339_BUTTON_STEAM.TabIndex = 1406
        Me.MODULES_JETS_MB339_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_MB339_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MB339_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_MB339_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_MB339_BUTTON_MAIN
        '
        Me.MODULES_JETS_MB339_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_MB339_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MB339
        Me.MODULES_JETS_MB339_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_MB339_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MB339_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MB339_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MB339_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_MB339_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_MB339_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_MB339_BUTTON_MAIN.Name = "MODULES_JETS_MB339_BUTTON_MAIN"
        Me.MODULES_JETS_MB339_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_MB339_BUTTON_MAIN.TabIndex = 1518
        Me.MODULES_JETS_MB339_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_MB339_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_MB339_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_MB339_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_MB339_BUTTON_MAIN, "DCS: MB-339A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: MB-339PAN")
        Me.MODULES_JETS_MB339_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_MIRAGEF1
        '
        Me.MODULES_PANEL_JETS_MIRAGEF1.Controls.Add(Me.MODULES_JETS_MIRAGEF1_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_MIRAGEF1.Controls.Add(Me.MODULES_JETS_MIRAGEF1_CHECKBOX)
        Me.MODULES_PANEL_JETS_MIRAGEF1.Controls.Add(Me.MODULES_JETS_MIRAGEF1_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_MIRAGEF1.Controls.Add(Me.MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_MIRAGEF1.Controls.Add(Me.MODULES_JETS_MIRAGEF1_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_MIRAGEF1.Controls.Add(Me.MODULES_JETS_MIRAGEF1_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_MIRAGEF1.Controls.Add(Me.MODULES_JETS_MIRAGEF1_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_MIRAGEF1.Controls.Add(Me.MODULES_JETS_MIRAGEF1_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_MIRAGEF1.Location = New System.Drawing.Point(807, 879)
        Me.MODULES_PANEL_JETS_MIRAGEF1.Name = "MODULES_PANEL_JETS_MIRAGEF1"
        Me.MODULES_PANEL_JETS_MIRAGEF1.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_MIRAGEF1.TabIndex = 1538
        Me.MODULES_PANEL_JETS_MIRAGEF1.Tag = "DCS, Aerges, Fighter, PostWar"
        '
        'MODULES_JETS_MIRAGEF1_LABEL_TITLE
        '
        Me.MODULES_JETS_MIRAGEF1_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGEF1_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_MIRAGEF1_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_MIRAGEF1_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_MIRAGEF1_LABEL_TITLE.Name = "MODULES_JETS_MIRAGEF1_LABEL_TITLE"
        Me.MODULES_JETS_MIRAGEF1_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_MIRAGEF1_LABEL_TITLE.TabIndex = 1701
        Me.MODULES_JETS_MIRAGEF1_LABEL_TITLE.Text = "DCS: MIRAGE F1"
        Me.MODULES_JETS_MIRAGEF1_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_MIRAGEF1_CHECKBOX
        '
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.Checked = False
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.Name = "MODULES_JETS_MIRAGEF1_CHECKBOX"
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_MIRAGEF1_CHECKBOX.TabIndex = 1309
    End Sub

End Class
