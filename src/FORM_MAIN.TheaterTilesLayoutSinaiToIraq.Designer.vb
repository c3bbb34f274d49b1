Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart32()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.Name = "MODULES_THEATER_FALKLANDS_BUTTON_MAIN"
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.TabIndex = 1483
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.TabStop = False
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN, "DCS: South Atlantic / Falklands Theater")
        Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_THEATER_SINAI
        '
        Me.MODULES_PANEL_THEATER_SINAI.Controls.Add(Me.MODULES_THEATER_SINAI_LABEL_TITLE)
        Me.MODULES_PANEL_THEATER_SINAI.Controls.Add(Me.MODULES_THEATER_SINAI_CHECKBOX)
        Me.MODULES_PANEL_THEATER_SINAI.Controls.Add(Me.MODULES_THEATER_SINAI_BUTTON_INSTALL)
        Me.MODULES_PANEL_THEATER_SINAI.Controls.Add(Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_THEATER_SINAI.Controls.Add(Me.MODULES_THEATER_SINAI_BUTTON_MANUALS)
        Me.MODULES_PANEL_THEATER_SINAI.Controls.Add(Me.MODULES_THEATER_SINAI_BUTTON_SHOP)
        Me.MODULES_PANEL_THEATER_SINAI.Controls.Add(Me.MODULES_THEATER_SINAI_BUTTON_STEAM)
        Me.MODULES_PANEL_THEATER_SINAI.Controls.Add(Me.MODULES_THEATER_SINAI_BUTTON_MAIN)
        Me.MODULES_PANEL_THEATER_SINAI.Location = New System.Drawing.Point(405, 295)
        Me.MODULES_PANEL_THEATER_SINAI.Name = "MODULES_PANEL_THEATER_SINAI"
        Me.MODULES_PANEL_THEATER_SINAI.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_THEATER_SINAI.TabIndex = 1498
        Me.MODULES_PANEL_THEATER_SINAI.Tag = "DCS, ONRETECH, DIGITAL"
        '
        'MODULES_THEATER_SINAI_LABEL_TITLE
        '
        Me.MODULES_THEATER_SINAI_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SINAI_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SINAI_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SINAI_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_THEATER_SINAI_LABEL_TITLE.Name = "MODULES_THEATER_SINAI_LABEL_TITLE"
        Me.MODULES_THEATER_SINAI_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_THEATER_SINAI_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_THEATER_SINAI_LABEL_TITLE.Text = "SINAI"
        Me.MODULES_THEATER_SINAI_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_THEATER_SINAI_CHECKBOX
        '
        Me.MODULES_THEATER_SINAI_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_THEATER_SINAI_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_THEATER_SINAI_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_THEATER_SINAI_CHECKBOX.Checked = False
        Me.MODULES_THEATER_SINAI_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_THEATER_SINAI_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_THEATER_SINAI_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SINAI_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_THEATER_SINAI_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_THEATER_SINAI_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_THEATER_SINAI_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_THEATER_SINAI_CHECKBOX.Name = "MODULES_THEATER_SINAI_CHECKBOX"
        Me.MODULES_THEATER_SINAI_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_THEATER_SINAI_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_THEATER_SINAI_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_THEATER_SINAI_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_THEATER_SINAI_CHECKBOX.TabIndex = 1275
        Me.MODULES_THEATER_SINAI_CHECKBOX.TabStop = False
        Me.MODULES_THEATER_SINAI_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_THEATER_SINAI_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SINAI_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_THEATER_SINAI_BUTTON_INSTALL
        '
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_SINAI_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.Name = "MODULES_THEATER_SINAI_BUTTON_INSTALL"
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.TabIndex = 1287
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.TabStop = False
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SINAI_BUTTON_INSTALL, "Install Module")
        Me.MODULES_THEATER_SINAI_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_SINAI_BUTTON_UNINSTALL
        '
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_SINAI_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.Name = "MODULES_THEATER_SINAI_BUTTON_UNINSTALL"
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.TabIndex = 1288
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_THEATER_SINAI_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_SINAI_BUTTON_MANUALS
        '
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_SINAI_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.Name = "MODULES_THEATER_SINAI_BUTTON_MANUALS"
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.TabIndex = 1289
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.TabStop = False
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SINAI_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_THEATER_SINAI_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_SINAI_BUTTON_SHOP
        '
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_SINAI_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.Name = "MODULES_THEATER_SINAI_BUTTON_SHOP"
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.TabIndex = 1290
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.TabStop = False
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SINAI_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_THEATER_SINAI_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_SINAI_BUTTON_STEAM
        '
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_SINAI_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.Name = "MODULES_THEATER_SINAI_BUTTON_STEAM"
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.TabIndex = 1317
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.TabStop = False
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SINAI_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_THEATER_SINAI_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_SINAI_BUTTON_MAIN
        '
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_THEATER_SINAI
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.Name = "MODULES_THEATER_SINAI_BUTTON_MAIN"
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.TabIndex = 1488
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.TabStop = False
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_SINAI_BUTTON_MAIN, "DCS: Sinai Theater")
        Me.MODULES_THEATER_SINAI_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_THEATER_KOLA
        '
        Me.MODULES_PANEL_THEATER_KOLA.Controls.Add(Me.MODULES_THEATER_KOLA_LABEL_TITLE)
        Me.MODULES_PANEL_THEATER_KOLA.Controls.Add(Me.MODULES_THEATER_KOLA_CHECKBOX)
        Me.MODULES_PANEL_THEATER_KOLA.Controls.Add(Me.MODULES_THEATER_KOLA_BUTTON_INSTALL)
        Me.MODULES_PANEL_THEATER_KOLA.Controls.Add(Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_THEATER_KOLA.Controls.Add(Me.MODULES_THEATER_KOLA_BUTTON_MANUALS)
        Me.MODULES_PANEL_THEATER_KOLA.Controls.Add(Me.MODULES_THEATER_KOLA_BUTTON_SHOP)
        Me.MODULES_PANEL_THEATER_KOLA.Controls.Add(Me.MODULES_THEATER_KOLA_BUTTON_STEAM)
        Me.MODULES_PANEL_THEATER_KOLA.Controls.Add(Me.MODULES_THEATER_KOLA_BUTTON_MAIN)
        Me.MODULES_PANEL_THEATER_KOLA.Location = New System.Drawing.Point(606, 295)
        Me.MODULES_PANEL_THEATER_KOLA.Name = "MODULES_PANEL_THEATER_KOLA"
        Me.MODULES_PANEL_THEATER_KOLA.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_THEATER_KOLA.TabIndex = 1499
        Me.MODULES_PANEL_THEATER_KOLA.Tag = "DCS, ORBX, DIGITAL"
        '
        'MODULES_THEATER_KOLA_LABEL_TITLE
        '
        Me.MODULES_THEATER_KOLA_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_KOLA_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_KOLA_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_KOLA_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_THEATER_KOLA_LABEL_TITLE.Name = "MODULES_THEATER_KOLA_LABEL_TITLE"
        Me.MODULES_THEATER_KOLA_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_THEATER_KOLA_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_THEATER_KOLA_LABEL_TITLE.Text = "KOLA PENINSULA"
        Me.MODULES_THEATER_KOLA_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_THEATER_KOLA_CHECKBOX
        '
        Me.MODULES_THEATER_KOLA_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_THEATER_KOLA_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_THEATER_KOLA_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_THEATER_KOLA_CHECKBOX.Checked = False
        Me.MODULES_THEATER_KOLA_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_THEATER_KOLA_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_THEATER_KOLA_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_KOLA_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_THEATER_KOLA_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_THEATER_KOLA_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_THEATER_KOLA_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_THEATER_KOLA_CHECKBOX.Name = "MODULES_THEATER_KOLA_CHECKBOX"
        Me.MODULES_THEATER_KOLA_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_THEATER_KOLA_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_THEATER_KOLA_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_THEATER_KOLA_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_THEATER_KOLA_CHECKBOX.TabIndex = 1275
        Me.MODULES_THEATER_KOLA_CHECKBOX.TabStop = False
        Me.MODULES_THEATER_KOLA_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_THEATER_KOLA_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_KOLA_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_THEATER_KOLA_BUTTON_INSTALL
        '
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_KOLA_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.Name = "MODULES_THEATER_KOLA_BUTTON_INSTALL"
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.TabIndex = 1287
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.TabStop = False
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_KOLA_BUTTON_INSTALL, "Install Module")
        Me.MODULES_THEATER_KOLA_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_KOLA_BUTTON_UNINSTALL
        '
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_KOLA_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.Name = "MODULES_THEATER_KOLA_BUTTON_UNINSTALL"
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.TabIndex = 1288
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_THEATER_KOLA_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_KOLA_BUTTON_MANUALS
        '
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_KOLA_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.Name = "MODULES_THEATER_KOLA_BUTTON_MANUALS"
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.TabIndex = 1289
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.TabStop = False
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_KOLA_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_THEATER_KOLA_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_KOLA_BUTTON_SHOP
        '
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_KOLA_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.Name = "MODULES_THEATER_KOLA_BUTTON_SHOP"
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.TabIndex = 1290
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.TabStop = False
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_KOLA_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_THEATER_KOLA_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_KOLA_BUTTON_STEAM
        '
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_KOLA_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.Name = "MODULES_THEATER_KOLA_BUTTON_STEAM"
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.TabIndex = 1317
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.TabStop = False
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_KOLA_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_THEATER_KOLA_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_KOLA_BUTTON_MAIN
        '
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_THEATER_KOLA
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.Name = "MODULES_THEATER_KOLA_BUTTON_MAIN"
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.TabIndex = 1488
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.TabStop = False
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_KOLA_BUTTON_MAIN, "DCS: Kola Penninsula Theater")
        Me.MODULES_THEATER_KOLA_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_THEATER_AFGHANISTAN
        '
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.Controls.Add(Me.MODULES_THEATER_AFGHANISTAN_LABEL_TITLE)
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.Controls.Add(Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL)
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.Controls.Add(Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.Controls.Add(Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM)
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.Controls.Add(Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS)
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.Controls.Add(Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP)
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.Controls.Add(Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX)
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.Controls.Add(Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN)
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.Location = New System.Drawing.Point(807, 295)
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.Name = "MODULES_PANEL_THEATER_AFGHANISTAN"
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.TabIndex = 1500
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.Tag = "DCS, Eagle Dynamics, Digital"
        '
        'MODULES_THEATER_AFGHANISTAN_LABEL_TITLE
        '
        Me.MODULES_THEATER_AFGHANISTAN_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_AFGHANISTAN_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_AFGHANISTAN_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_AFGHANISTAN_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_THEATER_AFGHANISTAN_LABEL_TITLE.Name = "MODULES_THEATER_AFGHANISTAN_LABEL_TITLE"
        Me.MODULES_THEATER_AFGHANISTAN_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_THEATER_AFGHANISTAN_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_THEATER_AFGHANISTAN_LABEL_TITLE.Text = "AFGHANISTAN"
        Me.MODULES_THEATER_AFGHANISTAN_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL
        '
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.Name = "MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL"
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.TabIndex = 1307
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.TabStop = False
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL, "Install Module")
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL
        '
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.Name = "MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL"
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.TabIndex = 1308
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM
        '
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.Name = "MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM"
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.TabIndex = 1321
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.TabStop = False
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS
        '
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.Name = "MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS"
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.TabIndex = 1309
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.TabStop = False
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP
        '
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.Name = "MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP"
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.TabIndex = 1310
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.TabStop = False
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_AFGHANISTAN_CHECKBOX
        '
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.Checked = False
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.Name = "MODULES_THEATER_AFGHANISTAN_CHECKBOX"
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.TabIndex = 1304
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.TabStop = False
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_AFGHANISTAN_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN
        '
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_THEATER_AFGHANISTAN
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.Name = "MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN"
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.TabIndex = 1484
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.TabStop = False
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN, "DCS: Afghanistan (Modern) Theater")
        Me.MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_THEATER_IRAQ
        '
        Me.MODULES_PANEL_THEATER_IRAQ.Controls.Add(Me.MODULES_THEATER_IRAQ_LABEL_TITLE)
        Me.MODULES_PANEL_THEATER_IRAQ.Controls.Add(Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL)
        Me.MODULES_PANEL_THEATER_IRAQ.Controls.Add(Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_THEATER_IRAQ.Controls.Add(Me.MODULES_THEATER_IRAQ_BUTTON_STEAM)
        Me.MODULES_PANEL_THEATER_IRAQ.Controls.Add(Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS)
        Me.MODULES_PANEL_THEATER_IRAQ.Controls.Add(Me.MODULES_THEATER_IRAQ_BUTTON_SHOP)
        Me.MODULES_PANEL_THEATER_IRAQ.Controls.Add(Me.MODULES_THEATER_IRAQ_CHECKBOX)
        Me.MODULES_PANEL_THEATER_IRAQ.Controls.Add(Me.MODULES_THEATER_IRAQ_BUTTON_MAIN)
        Me.MODULES_PANEL_THEATER_IRAQ.Location = New System.Drawing.Point(1008, 295)
        Me.MODULES_PANEL_THEATER_IRAQ.Name = "MODULES_PANEL_THEATER_IRAQ"
        Me.MODULES_PANEL_THEATER_IRAQ.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_THEATER_IRAQ.TabIndex = 1501
        Me.MODULES_PANEL_THEATER_IRAQ.Tag = "DCS, Eagle Dynamics, Digital"
        '
        'MODULES_THEATER_IRAQ_LABEL_TITLE
        '
        Me.MODULES_THEATER_IRAQ_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_IRAQ_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_IRAQ_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_IRAQ_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_THEATER_IRAQ_LABEL_TITLE.Name = "MODULES_THEATER_IRAQ_LABEL_TITLE"
        Me.MODULES_THEATER_IRAQ_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_THEATER_IRAQ_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_THEATER_IRAQ_LABEL_TITLE.Text = "IRAQ"
        Me.MODULES_THEATER_IRAQ_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_THEATER_IRAQ_BUTTON_INSTALL
        '
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_IRAQ_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
