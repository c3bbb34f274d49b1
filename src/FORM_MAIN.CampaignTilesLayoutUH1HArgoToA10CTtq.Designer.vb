Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTA BENE: Il codice qui Ã¨ necessario per il Designer.
    'NON DEVE essere modificato.
    'Ãˆ CONSIGLIABILE utilizzare il Designer per modificare il codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart42()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F5E
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.TabIndex = 1707
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN, "DCS: Aggressors Advanced (F-5E) Campaign")
        Me.MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_ARG_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.Controls.Add(Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.Location = New System.Drawing.Point(405, 587)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.Name = "MODULES_PANEL_CAMPAIGN_UH1H_ARGO"
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.TabIndex = 1787
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.Tag = "DCS, UH1H, CAUCASUS, 373VFS, Digital"
        Me.MODULES_CAMPAIGNS_UH1H_ARG_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_ARG_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_ARG_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_ARG_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_UH1H_ARG_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_UH1H_ARG_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_UH1H_ARG_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_UH1H_ARG_LABEL_TITLE.TabIndex = 1709
        Me.MODULES_CAMPAIGNS_UH1H_ARG_LABEL_TITLE.Text = "ARGO"
        Me.MODULES_CAMPAIGNS_UH1H_ARG_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.TabIndex = 1330
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.TabIndex = 1331
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.TabIndex = 1332
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.TabIndex = 1333
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.Name = "MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX"
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.TabIndex = 1329
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.TabIndex = 1618
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_UH1H
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.TabIndex = 1708
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN, "DCS: Argo (UH-1H) Campaign")
        Me.MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TOF_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.Controls.Add(Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.Location = New System.Drawing.Point(606, 587)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.Name = "MODULES_PANEL_CAMPAIGN_MI8_TOF"
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.TabIndex = 1786
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.Tag = "DCS, MI8MTV2, CAUCASUS, DK, PostWar"
        Me.MODULES_CAMPAIGNS_MI8_TOF_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TOF_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TOF_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TOF_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_MI8_TOF_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_MI8_TOF_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_MI8_TOF_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_MI8_TOF_LABEL_TITLE.TabIndex = 1710
        Me.MODULES_CAMPAIGNS_MI8_TOF_LABEL_TITLE.Text = "THE OILFIELD"
        Me.MODULES_CAMPAIGNS_MI8_TOF_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.TabIndex = 1336
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.TabIndex = 1337
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.TabIndex = 1338
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.TabIndex = 1339
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.Name = "MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX"
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.TabIndex = 1335
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.TabIndex = 1619
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MI8MTV2
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.TabIndex = 1709
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN, "DCS: The Oilfield (MI-8MTV2) Campaign")
        Me.MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TTQ_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.Controls.Add(Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.Location = New System.Drawing.Point(807, 587)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.Name = "MODULES_PANEL_CAMPAIGN_A10C_TTQ"
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.TabIndex = 1785
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.Tag = "DCS, A10C, NTTR, MapleFlag, Digital"
        Me.MODULES_CAMPAIGNS_A10C_TTQ_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TTQ_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TTQ_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_A10C_TTQ_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_A10C_TTQ_LABEL_TITLE.Size = New System.Drawing.Size(184, 17)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_LABEL_TITLE.TabIndex = 1711
        Me.MODULES_CAMPAIGNS_A10C_TTQ_LABEL_TITLE.Text = "TACT. TRAINING QUALIFICATION"
        Me.MODULES_CAMPAIGNS_A10C_TTQ_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.TabIndex = 1342
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.TabIndex = 1343
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.TabIndex = 1344
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.TabIndex = 1345
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.Name = "MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX"
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.TabIndex = 1341
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.TabIndex = 1620
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10CV1
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.TabIndex = 1710
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN, "DCS: Tactical Training Qualification (A-10C) Campaign")
        Me.MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.UseVisualStyleBackColor = False
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_OEP_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.Controls.Add(Me.MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL)
    End Sub

End Class
