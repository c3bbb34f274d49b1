#Region "IMPORTS"

Imports Newtonsoft.Json
Imports MetroSet_UI.Forms

#End Region ' IMPORTS

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

#Region "FORM"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart58()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.Controls.Add(Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.Location = New System.Drawing.Point(807, 2923)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.Name = "MODULES_PANEL_CAMPAIGN_AV8B_TKC"
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.TabIndex = 1803
        Me.MODULES_PANEL_CAMPAIGN_AV8B_TKC.Tag = "DCS, AV8B, GULF, GroundPounder, Digital"
        '
        'MODULES_CAMPAIGNS_AV8B_TK_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_AV8B_TK_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_TK_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_TK_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_TK_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_AV8B_TK_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_AV8B_TK_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_AV8B_TK_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_AV8B_TK_LABEL_TITLE.TabIndex = 1756
        Me.MODULES_CAMPAIGNS_AV8B_TK_LABEL_TITLE.Text = "THE KERMAN"
        Me.MODULES_CAMPAIGNS_AV8B_TK_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.TabIndex = 1681
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.TabIndex = 1685
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.TabIndex = 1682
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.Name = "MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX"
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.TabIndex = 1680
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.TabIndex = 1683
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.TabIndex = 1684
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_AV8B
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.TabIndex = 1686
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN, "DCS: The Kerman (AV-8B) Campaign")
        Me.MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18C_IR
        '
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_IR_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.Location = New System.Drawing.Point(1008, 2923)
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.Name = "MODULES_PANEL_CAMPAIGN_F18C_IR"
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.TabIndex = 1804
        Me.MODULES_PANEL_CAMPAIGN_F18C_IR.Tag = "DCS, F18C, SYRIA, LOOKINGGLASS, Digital"
        '
        'MODULES_CAMPAIGNS_F18C_IR_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_IR_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_IR_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_IR_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_IR_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_IR_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_IR_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_IR_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_IR_LABEL_TITLE.TabIndex = 1756
        Me.MODULES_CAMPAIGNS_F18C_IR_LABEL_TITLE.Text = "INHERENT RESOLVE"
        Me.MODULES_CAMPAIGNS_F18C_IR_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.TabIndex = 1681
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.TabIndex = 1685
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.TabIndex = 1682
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_IR_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_IR_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.TabIndex = 1680
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_IR_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.TabIndex = 1683
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.TabIndex = 1684
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.TabIndex = 1686
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN, "DCS: Inherent Resolve (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18C_FS
        '
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_FS_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.Location = New System.Drawing.Point(3, 3215)
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.Name = "MODULES_PANEL_CAMPAIGN_F18C_FS"
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.TabIndex = 1805
        Me.MODULES_PANEL_CAMPAIGN_F18C_FS.Tag = "DCS, F18C, GULF, Sandman, Digital"
        '
        'MODULES_CAMPAIGNS_F18C_FS_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_FS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_FS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_FS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_FS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_FS_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_FS_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_FS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_FS_LABEL_TITLE.TabIndex = 1754
        Me.MODULES_CAMPAIGNS_F18C_FS_LABEL_TITLE.Text = "FLAMING SUNRISE"
        Me.MODULES_CAMPAIGNS_F18C_FS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.TabIndex = 1582
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.TabIndex = 1583
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.TabIndex = 1584
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.TabIndex = 1585
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_FS_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_FS_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.TabIndex = 1581
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_FS_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.TabIndex = 1660
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.TabIndex = 1703
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN, "DCS: Flaming Sunrise (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_UH1H_TLS
        '
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_TLS_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.Location = New System.Drawing.Point(204, 3215)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.Name = "MODULES_PANEL_CAMPAIGN_UH1H_TLS"
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.TabIndex = 1806
        Me.MODULES_PANEL_CAMPAIGN_UH1H_TLS.Tag = "DCS, UH1H, CAUCASUS, Sorelro, PostWar"
        '
        'MODULES_CAMPAIGNS_UH1H_TLS_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_UH1H_TLS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_TLS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_TLS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_TLS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_UH1H_TLS_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_UH1H_TLS_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_UH1H_TLS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_UH1H_TLS_LABEL_TITLE.TabIndex = 1754
        Me.MODULES_CAMPAIGNS_UH1H_TLS_LABEL_TITLE.Text = "THE HUEY LAST SHOW"
        Me.MODULES_CAMPAIGNS_UH1H_TLS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)

    End Sub

#End Region ' FORM

End Class
