Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart52()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        '
        'MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.TabIndex = 1516
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.TabIndex = 1517
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.TabIndex = 1518
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.TabIndex = 1519
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.Name = "MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX"
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.TabIndex = 1515
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.TabIndex = 1649
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_AIRCRAFT_P47D
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.TabIndex = 1722
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN, "DCS: The Wolfpack (P-47D) Campaign")
        Me.MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F14_FTB
        '
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.Controls.Add(Me.MODULES_CAMPAIGNS_F14_FTB_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.Controls.Add(Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.Controls.Add(Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.Controls.Add(Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.Controls.Add(Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.Controls.Add(Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.Controls.Add(Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.Controls.Add(Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.Location = New System.Drawing.Point(807, 2047)
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.Name = "MODULES_PANEL_CAMPAIGN_F14_FTB"
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.TabIndex = 1765
        Me.MODULES_PANEL_CAMPAIGN_F14_FTB.Tag = "DCS, F14AB, CAUCASUS, Reflected, Digital"
        '
        'MODULES_CAMPAIGNS_F14_FTB_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F14_FTB_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_FTB_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_FTB_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_FTB_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F14_FTB_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F14_FTB_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F14_FTB_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F14_FTB_LABEL_TITLE.TabIndex = 1750
        Me.MODULES_CAMPAIGNS_F14_FTB_LABEL_TITLE.Text = "FEAR THE BONES"
        Me.MODULES_CAMPAIGNS_F14_FTB_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.TabIndex = 1522
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.TabIndex = 1523
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.TabIndex = 1524
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.TabIndex = 1525
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_FTB_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.Name = "MODULES_CAMPAIGNS_F14_FTB_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.TabIndex = 1521
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_FTB_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.TabIndex = 1650
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_AIRCRAFT_F14AB
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.TabIndex = 1720
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN, "DCS: Fear The Bones (F-14A) Campaign")
        Me.MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_F18C_ROTPL1
        '
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.Controls.Add(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.Location = New System.Drawing.Point(1008, 2047)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.Name = "MODULES_PANEL_CAMPAIGN_F18C_ROTPL1"
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.TabIndex = 1764
        Me.MODULES_PANEL_CAMPAIGN_F18C_ROTPL1.Tag = "DCS, F18C, GULF, Badger633, Digital"
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL1_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_F18C_ROTPL1_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_LABEL_TITLE.TabIndex = 1751
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_LABEL_TITLE.Text = "RISE OF THE PERSIAN LION"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.TabIndex = 1528
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.TabIndex = 1529
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.TabIndex = 1530
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.TabIndex = 1531
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.TabIndex = 1527
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.TabIndex = 1651
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.TabIndex = 1719
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN, "DCS: Rise of the Persian Lion (F/A18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_CAMPAIGN_MIG21_CP
        '
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_CP_LABEL_TITLE)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.Controls.Add(Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.Location = New System.Drawing.Point(3, 2339)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.Name = "MODULES_PANEL_CAMPAIGN_MIG21_CP"
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.TabIndex = 1763
        Me.MODULES_PANEL_CAMPAIGN_MIG21_CP.Tag = "DCS, MIG21, NTTR, Bunyap, Digital"
        '
        'MODULES_CAMPAIGNS_MIG21_CP_LABEL_TITLE
        '
        Me.MODULES_CAMPAIGNS_MIG21_CP_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_CP_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_CP_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_CP_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_CAMPAIGNS_MIG21_CP_LABEL_TITLE.Name = "MODULES_CAMPAIGNS_MIG21_CP_LABEL_TITLE"
        Me.MODULES_CAMPAIGNS_MIG21_CP_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_CAMPAIGNS_MIG21_CP_LABEL_TITLE.TabIndex = 1747
        Me.MODULES_CAMPAIGNS_MIG21_CP_LABEL_TITLE.Text = "CONSTANT PEG"
        Me.MODULES_CAMPAIGNS_MIG21_CP_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL
        '
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.Name = "MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL"
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.TabIndex = 1534
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL, "Install Module")
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
