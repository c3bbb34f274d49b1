Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart62()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.TabIndex = 1677
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_AH64D
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.TabIndex = 1671
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN, "DCS: Mutually Assured Destruction (AH-64D) Campaign")
        Me.MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WASF_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.Location = New System.Drawing.Point(1008, 3507)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.Name = "MODULES_PANEL_CAMPAIGN_UH1H_WASF"
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.TabIndex = 1816
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WASF.Tag = "DCS, UH1H, CAUCASUS, LLHMD, PostWar"
        Me.MODULES_CAMPAIGNS_UH1H_WASF_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WASF_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WASF_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WASF_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_UH1H_WASF_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_UH1H_WASF_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_LABEL_TITLE.TabIndex = 1745
        Me.MODULES_CAMPAIGNS_UH1H_WASF_LABEL_TITLE.Text = "WORLDS APART STORMFRONT"
        Me.MODULES_CAMPAIGNS_UH1H_WASF_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.TabIndex = 1432
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.TabIndex = 1433
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.TabIndex = 1434
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.TabIndex = 1435
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.Name = "MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX"
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.TabIndex = 1431
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.TabIndex = 1635
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_UH1H
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.TabIndex = 1739
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN, "DCS: Worlds Apart (UH-1H) Campaign")
        Me.MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PKL_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.Location = New System.Drawing.Point(3, 3799)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.Name = "MODULES_PANEL_CAMPAIGN_UH1H_PKL"
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.TabIndex = 1818
        Me.MODULES_PANEL_CAMPAIGN_UH1H_PKL.Tag = ""
        Me.MODULES_CAMPAIGNS_UH1H_PKL_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PKL_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PKL_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PKL_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_UH1H_PKL_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_UH1H_PKL_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_LABEL_TITLE.TabIndex = 1745
        Me.MODULES_CAMPAIGNS_UH1H_PKL_LABEL_TITLE.Text = "PEACEKEEPER LEBANON"
        Me.MODULES_CAMPAIGNS_UH1H_PKL_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.TabIndex = 1432
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.TabIndex = 1433
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.TabIndex = 1434
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.TabIndex = 1435
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.Name = "MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX"
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.TabIndex = 1431
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.TabIndex = 1635
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_UH1H
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.TabIndex = 1739
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.Controls.Add(Me.MODULES_CAMPAIGNS_F4E_TMK_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.Controls.Add(Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.Controls.Add(Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.Controls.Add(Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.Controls.Add(Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.Controls.Add(Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.Controls.Add(Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.Controls.Add(Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.Location = New System.Drawing.Point(204, 3799)
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.Name = "MODULES_PANEL_CAMPAIGN_F4E_TMK"
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.TabIndex = 1819
        Me.MODULES_PANEL_CAMPAIGN_F4E_TMK.Tag = ""
        Me.MODULES_CAMPAIGNS_F4E_TMK_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F4E_TMK_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F4E_TMK_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F4E_TMK_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F4E_TMK_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F4E_TMK_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F4E_TMK_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F4E_TMK_LABEL_TITLE.TabIndex = 1754
        Me.MODULES_CAMPAIGNS_F4E_TMK_LABEL_TITLE.Text = "THE MIG KILLERS"
        Me.MODULES_CAMPAIGNS_F4E_TMK_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.TabIndex = 1681
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.TabIndex = 1685
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.TabIndex = 1682
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.Name = "MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.TabIndex = 1680
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.TabIndex = 1683
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.TabIndex = 1684
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F4E
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
