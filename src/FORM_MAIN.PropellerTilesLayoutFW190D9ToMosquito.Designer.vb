Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL, "Uninstall Manuals")
        Me.MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_FW190A8_BUTTON_MANUALS
        '
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.Name = "MODULES_PROPELLER_FW190A8_BUTTON_MANUALS"
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.TabIndex = 1214
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.TabStop = False
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_FW190A8_BUTTON_SHOP
        '
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_FW190A8_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.Name = "MODULES_PROPELLER_FW190A8_BUTTON_SHOP"
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.TabIndex = 1215
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.TabStop = False
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_PROPELLER_FW190A8_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_FW190A8_BUTTON_STEAM
        '
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_FW190A8_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.Name = "MODULES_PROPELLER_FW190A8_BUTTON_STEAM"
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.TabIndex = 1260
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.TabStop = False
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_PROPELLER_FW190A8_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_FW190A8_BUTTON_MAIN
        '
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_AIRCRAFT_FW190A8
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.Name = "MODULES_PROPELLER_FW190A8_BUTTON_MAIN"
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.TabIndex = 1499
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.TabStop = False
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN, "DCS: FW-190A8 Anton")
        Me.MODULES_PROPELLER_FW190A8_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_PROPELLER_FW190D9
        '
        Me.MODULES_PANEL_PROPELLER_FW190D9.Controls.Add(Me.MODULES_PROPELLER_FW190D9_LABEL_TITLE)
        Me.MODULES_PANEL_PROPELLER_FW190D9.Controls.Add(Me.MODULES_PROPELLER_FW190D9_CHECKBOX)
        Me.MODULES_PANEL_PROPELLER_FW190D9.Controls.Add(Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL)
        Me.MODULES_PANEL_PROPELLER_FW190D9.Controls.Add(Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_PROPELLER_FW190D9.Controls.Add(Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS)
        Me.MODULES_PANEL_PROPELLER_FW190D9.Controls.Add(Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP)
        Me.MODULES_PANEL_PROPELLER_FW190D9.Controls.Add(Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM)
        Me.MODULES_PANEL_PROPELLER_FW190D9.Controls.Add(Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN)
        Me.MODULES_PANEL_PROPELLER_FW190D9.Location = New System.Drawing.Point(606, 3)
        Me.MODULES_PANEL_PROPELLER_FW190D9.Name = "MODULES_PANEL_PROPELLER_FW190D9"
        Me.MODULES_PANEL_PROPELLER_FW190D9.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_PROPELLER_FW190D9.TabIndex = 1505
        Me.MODULES_PANEL_PROPELLER_FW190D9.Tag = "DCS, Eagle Dynamics, Fighter, WW2"
        '
        'MODULES_PROPELLER_FW190D9_LABEL_TITLE
        '
        Me.MODULES_PROPELLER_FW190D9_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190D9_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190D9_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190D9_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_PROPELLER_FW190D9_LABEL_TITLE.Name = "MODULES_PROPELLER_FW190D9_LABEL_TITLE"
        Me.MODULES_PROPELLER_FW190D9_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_PROPELLER_FW190D9_LABEL_TITLE.TabIndex = 1699
        Me.MODULES_PROPELLER_FW190D9_LABEL_TITLE.Text = "DCS: FW-190D9 DORA"
        Me.MODULES_PROPELLER_FW190D9_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_PROPELLER_FW190D9_CHECKBOX
        '
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.Checked = False
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.Name = "MODULES_PROPELLER_FW190D9_CHECKBOX"
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.TabIndex = 1201
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.TabStop = False
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_PROPELLER_FW190D9_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190D9_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_PROPELLER_FW190D9_BUTTON_INSTALL
        '
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.Name = "MODULES_PROPELLER_FW190D9_BUTTON_INSTALL"
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.TabIndex = 1216
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.TabStop = False
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL, "Install Module")
        Me.MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL
        '
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.Name = "MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL"
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.TabIndex = 1217
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL, "Uninstall Manuals")
        Me.MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_FW190D9_BUTTON_MANUALS
        '
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.Name = "MODULES_PROPELLER_FW190D9_BUTTON_MANUALS"
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.TabIndex = 1218
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.TabStop = False
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_FW190D9_BUTTON_SHOP
        '
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_FW190D9_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.Name = "MODULES_PROPELLER_FW190D9_BUTTON_SHOP"
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.TabIndex = 1219
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.TabStop = False
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_PROPELLER_FW190D9_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_FW190D9_BUTTON_STEAM
        '
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_FW190D9_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.Name = "MODULES_PROPELLER_FW190D9_BUTTON_STEAM"
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.TabIndex = 1261
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.TabStop = False
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_PROPELLER_FW190D9_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_FW190D9_BUTTON_MAIN
        '
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_AIRCRAFT_FW190D9
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.Name = "MODULES_PROPELLER_FW190D9_BUTTON_MAIN"
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.TabIndex = 1498
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.TabStop = False
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN, "DCS: FW-190D9 Dora")
        Me.MODULES_PROPELLER_FW190D9_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_PROPELLER_I16
        '
        Me.MODULES_PANEL_PROPELLER_I16.Controls.Add(Me.MODULES_PROPELLER_I16_LABEL_TITLE)
        Me.MODULES_PANEL_PROPELLER_I16.Controls.Add(Me.MODULES_PROPELLER_I16_CHECKBOX)
        Me.MODULES_PANEL_PROPELLER_I16.Controls.Add(Me.MODULES_PROPELLER_I16_BUTTON_INSTALL)
        Me.MODULES_PANEL_PROPELLER_I16.Controls.Add(Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_PROPELLER_I16.Controls.Add(Me.MODULES_PROPELLER_I16_BUTTON_MANUALS)
        Me.MODULES_PANEL_PROPELLER_I16.Controls.Add(Me.MODULES_PROPELLER_I16_BUTTON_SHOP)
        Me.MODULES_PANEL_PROPELLER_I16.Controls.Add(Me.MODULES_PROPELLER_I16_BUTTON_STEAM)
        Me.MODULES_PANEL_PROPELLER_I16.Controls.Add(Me.MODULES_PROPELLER_I16_BUTTON_MAIN)
        Me.MODULES_PANEL_PROPELLER_I16.Location = New System.Drawing.Point(807, 3)
        Me.MODULES_PANEL_PROPELLER_I16.Name = "MODULES_PANEL_PROPELLER_I16"
        Me.MODULES_PANEL_PROPELLER_I16.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_PROPELLER_I16.TabIndex = 1506
        Me.MODULES_PANEL_PROPELLER_I16.Tag = "DCS, OctopusG, Fighter, WW2"
        '
        'MODULES_PROPELLER_I16_LABEL_TITLE
        '
        Me.MODULES_PROPELLER_I16_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_I16_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_I16_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_I16_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_PROPELLER_I16_LABEL_TITLE.Name = "MODULES_PROPELLER_I16_LABEL_TITLE"
        Me.MODULES_PROPELLER_I16_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_PROPELLER_I16_LABEL_TITLE.TabIndex = 1699
        Me.MODULES_PROPELLER_I16_LABEL_TITLE.Text = "DCS: I-16 ISHACHOK"
        Me.MODULES_PROPELLER_I16_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_PROPELLER_I16_CHECKBOX
        '
        Me.MODULES_PROPELLER_I16_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_PROPELLER_I16_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_I16_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_PROPELLER_I16_CHECKBOX.Checked = False
        Me.MODULES_PROPELLER_I16_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_PROPELLER_I16_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_PROPELLER_I16_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_I16_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_PROPELLER_I16_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_PROPELLER_I16_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_PROPELLER_I16_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_PROPELLER_I16_CHECKBOX.Name = "MODULES_PROPELLER_I16_CHECKBOX"
        Me.MODULES_PROPELLER_I16_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_PROPELLER_I16_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_PROPELLER_I16_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_PROPELLER_I16_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_PROPELLER_I16_CHECKBOX.TabIndex = 1202
        Me.MODULES_PROPELLER_I16_CHECKBOX.TabStop = False
        Me.MODULES_PROPELLER_I16_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_PROPELLER_I16_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_I16_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_PROPELLER_I16_BUTTON_INSTALL
        '
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_I16_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.Name = "MODULES_PROPELLER_I16_BUTTON_INSTALL"
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.TabIndex = 1220
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.TabStop = False
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_I16_BUTTON_INSTALL, "Install Module")
        Me.MODULES_PROPELLER_I16_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_I16_BUTTON_UNINSTALL
        '
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_I16_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.Name = "MODULES_PROPELLER_I16_BUTTON_UNINSTALL"
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.TabIndex = 1221
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL, "Uninstall Manuals")
        Me.MODULES_PROPELLER_I16_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_I16_BUTTON_MANUALS
        '
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_I16_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.Name = "MODULES_PROPELLER_I16_BUTTON_MANUALS"
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.TabIndex = 1222
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.TabStop = False
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_I16_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_PROPELLER_I16_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_I16_BUTTON_SHOP
        '
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_I16_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.Name = "MODULES_PROPELLER_I16_BUTTON_SHOP"
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.TabIndex = 1223
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.TabStop = False
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_I16_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_PROPELLER_I16_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_I16_BUTTON_STEAM
        '
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_I16_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.Name = "MODULES_PROPELLER_I16_BUTTON_STEAM"
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.TabIndex = 1262
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.TabStop = False
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_I16_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_PROPELLER_I16_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_I16_BUTTON_MAIN
        '
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_AIRCRAFT_I16
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.Name = "MODULES_PROPELLER_I16_BUTTON_MAIN"
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.TabIndex = 1497
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.TabStop = False
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_I16_BUTTON_MAIN, "DCS: I-16 Ishachok")
        Me.MODULES_PROPELLER_I16_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_PROPELLER_MOSQUITOFBVI
        '
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.Controls.Add(Me.MODULES_PROPELLER_MOSQUITOFBVI_LABEL_TITLE)
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.Controls.Add(Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX)
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.Controls.Add(Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL)
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.Controls.Add(Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.Controls.Add(Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS)
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.Controls.Add(Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP)
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.Controls.Add(Me.MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM)
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.Controls.Add(Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN)
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.Location = New System.Drawing.Point(1008, 3)
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.Name = "MODULES_PANEL_PROPELLER_MOSQUITOFBVI"
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.TabIndex = 1507
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.Tag = "DCS, Eagle Dynamics, Multi, WW2"
        '
        'MODULES_PROPELLER_MOSQUITOFBVI_LABEL_TITLE
        '
        Me.MODULES_PROPELLER_MOSQUITOFBVI_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_MOSQUITOFBVI_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_MOSQUITOFBVI_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_MOSQUITOFBVI_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_PROPELLER_MOSQUITOFBVI_LABEL_TITLE.Name = "MODULES_PROPELLER_MOSQUITOFBVI_LABEL_TITLE"
        Me.MODULES_PROPELLER_MOSQUITOFBVI_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_PROPELLER_MOSQUITOFBVI_LABEL_TITLE.TabIndex = 1699
        Me.MODULES_PROPELLER_MOSQUITOFBVI_LABEL_TITLE.Text = "DCS: MOSQUITO FB MK. VI"
        Me.MODULES_PROPELLER_MOSQUITOFBVI_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_PROPELLER_MOSQUITO_CHECKBOX
        '
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.Checked = False
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.Name = "MODULES_PROPELLER_MOSQUITO_CHECKBOX"
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.TabIndex = 1203
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.TabStop = False
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_MOSQUITO_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL
        '
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.Name = "MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL"
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.TabIndex = 1224
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.TabStop = False
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL, "Install Module")
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL
        '
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.Name = "MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL"
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.TabIndex = 1225
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL, "Uninstall Manuals")
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS
        '
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.Name = "MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS"
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.TabIndex = 1226
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.TabStop = False
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP
        '
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.Name = "MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP"
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.TabIndex = 1227
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.TabStop = False
        Me.MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
    End Sub

End Class
