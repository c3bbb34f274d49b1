Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart65()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        '
        'MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL
        '
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.Name = "MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL"
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.TabIndex = 1583
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS
        '
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.Name = "MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS"
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.TabIndex = 1584
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP
        '
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.Name = "MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP"
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.TabIndex = 1585
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX
        '
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.Checked = False
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.Name = "MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX"
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.TabIndex = 1581
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM
        '
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.Name = "MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM"
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.TabIndex = 1660
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN
        '
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F18C
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.Name = "MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN"
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.TabIndex = 1703
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.TabStop = False
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN, "DCS: Flaming Sunrise (F/A-18C) Campaign")
        Me.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'TAB_CONTROL_MODULE_UTILITES
        '
        Me.TAB_CONTROL_MODULE_UTILITES.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_UTILITES.Controls.Add(Me.FLOW_PANEL_UTILITIES)
        Me.TAB_CONTROL_MODULE_UTILITES.Font = Nothing
        Me.TAB_CONTROL_MODULE_UTILITES.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_UTILITES.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_UTILITES.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_UTILITES.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_UTILITES.Name = "TAB_CONTROL_MODULE_UTILITES"
        Me.TAB_CONTROL_MODULE_UTILITES.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_UTILITES.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_UTILITES.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MODULE_UTILITES.TabIndex = 9
        Me.TAB_CONTROL_MODULE_UTILITES.Text = "Utilities"
        Me.TAB_CONTROL_MODULE_UTILITES.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_UTILITES.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_UTILITES.ToolTipText = Nothing
        '
        'FLOW_PANEL_UTILITIES
        '
        Me.FLOW_PANEL_UTILITIES.Controls.Add(Me.MODULES_PANEL_UTILITIES_TACVIEW)
        Me.FLOW_PANEL_UTILITIES.Controls.Add(Me.MODULES_PANEL_UTILITIES_SRS)
        Me.FLOW_PANEL_UTILITIES.Controls.Add(Me.MODULES_PANEL_UTILITIES_OLYMPUS)
        Me.FLOW_PANEL_UTILITIES.Controls.Add(Me.MODULES_UTILITIES_MASTER_CHECKBOX)
        Me.FLOW_PANEL_UTILITIES.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_UTILITIES.Name = "FLOW_PANEL_UTILITIES"
        Me.FLOW_PANEL_UTILITIES.Size = New System.Drawing.Size(1174, 559)
        Me.FLOW_PANEL_UTILITIES.TabIndex = 1484
        '
        'MODULES_PANEL_UTILITIES_TACVIEW
        '
        Me.MODULES_PANEL_UTILITIES_TACVIEW.Controls.Add(Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM)
        Me.MODULES_PANEL_UTILITIES_TACVIEW.Controls.Add(Me.MODULES_UTILITIES_TACVIEW_LABEL_TITLE)
        Me.MODULES_PANEL_UTILITIES_TACVIEW.Controls.Add(Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP)
        Me.MODULES_PANEL_UTILITIES_TACVIEW.Controls.Add(Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN)
        Me.MODULES_PANEL_UTILITIES_TACVIEW.Location = New System.Drawing.Point(3, 3)
        Me.MODULES_PANEL_UTILITIES_TACVIEW.Name = "MODULES_PANEL_UTILITIES_TACVIEW"
        Me.MODULES_PANEL_UTILITIES_TACVIEW.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_UTILITIES_TACVIEW.TabIndex = 1483
        Me.MODULES_PANEL_UTILITIES_TACVIEW.Tag = "Raia"
        '
        'MODULES_UTILITIES_TACVIEW_BUTTON_STEAM
        '
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.Location = New System.Drawing.Point(31, 264)
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.Name = "MODULES_UTILITIES_TACVIEW_BUTTON_STEAM"
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.TabIndex = 1695
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.TabStop = False
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_UTILITIES_TACVIEW_LABEL_TITLE
        '
        Me.MODULES_UTILITIES_TACVIEW_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UTILITIES_TACVIEW_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UTILITIES_TACVIEW_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UTILITIES_TACVIEW_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_UTILITIES_TACVIEW_LABEL_TITLE.Name = "MODULES_UTILITIES_TACVIEW_LABEL_TITLE"
        Me.MODULES_UTILITIES_TACVIEW_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_UTILITIES_TACVIEW_LABEL_TITLE.TabIndex = 1694
        Me.MODULES_UTILITIES_TACVIEW_LABEL_TITLE.Text = "TACVIEW FOR DCS"
        Me.MODULES_UTILITIES_TACVIEW_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_UTILITIES_TACVIEW_BUTTON_SHOP
        '
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.Name = "MODULES_UTILITIES_TACVIEW_BUTTON_SHOP"
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.TabIndex = 1229
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.TabStop = False
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_UTILITIES_TACVIEW_BUTTON_MAIN
        '
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_UTILITY_TACVIEW
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.Name = "MODULES_UTILITIES_TACVIEW_BUTTON_MAIN"
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.TabIndex = 1480
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.TabStop = False
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN, "TACVIEW For DCS World")
        Me.MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_UTILITIES_SRS
        '
        Me.MODULES_PANEL_UTILITIES_SRS.Controls.Add(Me.MODULES_UTILITIES_SRS_LABEL_TITLE)
        Me.MODULES_PANEL_UTILITIES_SRS.Controls.Add(Me.MODULES_UTILITIES_SRS_BUTTON_SHOP)
        Me.MODULES_PANEL_UTILITIES_SRS.Controls.Add(Me.MODULES_UTILITIES_SRS_BUTTON_MAIN)
        Me.MODULES_PANEL_UTILITIES_SRS.Location = New System.Drawing.Point(204, 3)
        Me.MODULES_PANEL_UTILITIES_SRS.Name = "MODULES_PANEL_UTILITIES_SRS"
        Me.MODULES_PANEL_UTILITIES_SRS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_UTILITIES_SRS.TabIndex = 1482
        Me.MODULES_PANEL_UTILITIES_SRS.Tag = "Radiodev"
        '
        'MODULES_UTILITIES_SRS_LABEL_TITLE
        '
        Me.MODULES_UTILITIES_SRS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UTILITIES_SRS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UTILITIES_SRS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UTILITIES_SRS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_UTILITIES_SRS_LABEL_TITLE.Name = "MODULES_UTILITIES_SRS_LABEL_TITLE"
        Me.MODULES_UTILITIES_SRS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_UTILITIES_SRS_LABEL_TITLE.TabIndex = 1694
        Me.MODULES_UTILITIES_SRS_LABEL_TITLE.Text = "SIMPLE RADIO FOR DCS"
        Me.MODULES_UTILITIES_SRS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_UTILITIES_SRS_BUTTON_SHOP
        '
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_UTILITIES_SRS_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.Name = "MODULES_UTILITIES_SRS_BUTTON_SHOP"
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.TabIndex = 1235
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.TabStop = False
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_UTILITIES_SRS_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_UTILITIES_SRS_BUTTON_MAIN
        '
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_UTILITY_SRS
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.Name = "MODULES_UTILITIES_SRS_BUTTON_MAIN"
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.TabIndex = 1481
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.TabStop = False
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_UTILITIES_SRS_BUTTON_MAIN, "SRS For DCS World")
        Me.MODULES_UTILITIES_SRS_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_UTILITIES_OLYMPUS
        '
        Me.MODULES_PANEL_UTILITIES_OLYMPUS.Controls.Add(Me.MODULES_UTILITIES_OLYMPUS_LABEL_TITLE)
        Me.MODULES_PANEL_UTILITIES_OLYMPUS.Controls.Add(Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP)
        Me.MODULES_PANEL_UTILITIES_OLYMPUS.Controls.Add(Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN)
        Me.MODULES_PANEL_UTILITIES_OLYMPUS.Location = New System.Drawing.Point(405, 3)
        Me.MODULES_PANEL_UTILITIES_OLYMPUS.Name = "MODULES_PANEL_UTILITIES_OLYMPUS"
        Me.MODULES_PANEL_UTILITIES_OLYMPUS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_UTILITIES_OLYMPUS.TabIndex = 1484
        Me.MODULES_PANEL_UTILITIES_OLYMPUS.Tag = "PAX"
        '
        'MODULES_UTILITIES_OLYMPUS_LABEL_TITLE
        '
        Me.MODULES_UTILITIES_OLYMPUS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UTILITIES_OLYMPUS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UTILITIES_OLYMPUS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UTILITIES_OLYMPUS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_UTILITIES_OLYMPUS_LABEL_TITLE.Name = "MODULES_UTILITIES_OLYMPUS_LABEL_TITLE"
        Me.MODULES_UTILITIES_OLYMPUS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_UTILITIES_OLYMPUS_LABEL_TITLE.TabIndex = 1694
        Me.MODULES_UTILITIES_OLYMPUS_LABEL_TITLE.Text = "OLYMPUS FOR DCS"
        Me.MODULES_UTILITIES_OLYMPUS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP
        '
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.Name = "MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP"
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.TabIndex = 1235
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.TabStop = False
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN
        '
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_UTILITY_OLYMPUS
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.Name = "MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN"
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.TabIndex = 1481
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.TabStop = False
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN, "SRS For DCS World")
        Me.MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_UTILITIES_MASTER_CHECKBOX
        '
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.Checked = False
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.Location = New System.Drawing.Point(606, 3)
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.Name = "MODULES_UTILITIES_MASTER_CHECKBOX"
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.TabIndex = 1485
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.TabStop = False
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_UTILITIES_MASTER_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_UTILITIES_MASTER_CHECKBOX.Visible = False
        '
        'TAB_CONTROL_MODULE_UNLICENSED
        '
        Me.TAB_CONTROL_MODULE_UNLICENSED.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_UNLICENSED.Controls.Add(Me.MODULES_MANAGER_UNLICENSED_NOTICE)
        Me.TAB_CONTROL_MODULE_UNLICENSED.Controls.Add(Me.FLOW_PANEL_UNLICENSED)
        Me.TAB_CONTROL_MODULE_UNLICENSED.Font = Nothing
        Me.TAB_CONTROL_MODULE_UNLICENSED.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_UNLICENSED.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_UNLICENSED.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_UNLICENSED.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_UNLICENSED.Name = "TAB_CONTROL_MODULE_UNLICENSED"
        Me.TAB_CONTROL_MODULE_UNLICENSED.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_UNLICENSED.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_UNLICENSED.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MODULE_UNLICENSED.TabIndex = 6
        Me.TAB_CONTROL_MODULE_UNLICENSED.Text = "Unlicensed"
        Me.TAB_CONTROL_MODULE_UNLICENSED.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_UNLICENSED.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_UNLICENSED.ToolTipText = Nothing
        '
        'MODULES_MANAGER_UNLICENSED_NOTICE
        '
        Me.MODULES_MANAGER_UNLICENSED_NOTICE.AutoSize = True
        Me.MODULES_MANAGER_UNLICENSED_NOTICE.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_MANAGER_UNLICENSED_NOTICE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MODULES_MANAGER_UNLICENSED_NOTICE.Location = New System.Drawing.Point(213, 395)
        Me.MODULES_MANAGER_UNLICENSED_NOTICE.Name = "MODULES_MANAGER_UNLICENSED_NOTICE"
        Me.MODULES_MANAGER_UNLICENSED_NOTICE.Size = New System.Drawing.Size(846, 76)
        Me.MODULES_MANAGER_UNLICENSED_NOTICE.TabIndex = 1566
        Me.MODULES_MANAGER_UNLICENSED_NOTICE.Text = resources.GetString("MODULES_MANAGER_UNLICENSED_NOTICE.Text")
        Me.MODULES_MANAGER_UNLICENSED_NOTICE.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FLOW_PANEL_UNLICENSED
        '
        Me.FLOW_PANEL_UNLICENSED.Controls.Add(Me.MODULES_PANEL_UNLICENSED_A4EC)
        Me.FLOW_PANEL_UNLICENSED.Controls.Add(Me.MODULES_PANEL_UNLICENSED_MB339)
        Me.FLOW_PANEL_UNLICENSED.Controls.Add(Me.MODULES_PANEL_UNLICENSED_T45C)
        Me.FLOW_PANEL_UNLICENSED.Controls.Add(Me.MODULES_PANEL_UNLICENSED_UH60L)
        Me.FLOW_PANEL_UNLICENSED.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_UNLICENSED.Name = "FLOW_PANEL_UNLICENSED"
        Me.FLOW_PANEL_UNLICENSED.Size = New System.Drawing.Size(1231, 380)
        Me.FLOW_PANEL_UNLICENSED.TabIndex = 1484
        '
        'MODULES_PANEL_UNLICENSED_A4EC
        '
        Me.MODULES_PANEL_UNLICENSED_A4EC.Controls.Add(Me.MODULES_UNLICENSED_A4EC_LABEL_TITLE)
        Me.MODULES_PANEL_UNLICENSED_A4EC.Controls.Add(Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP)
        Me.MODULES_PANEL_UNLICENSED_A4EC.Controls.Add(Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN)
        Me.MODULES_PANEL_UNLICENSED_A4EC.Location = New System.Drawing.Point(3, 3)
        Me.MODULES_PANEL_UNLICENSED_A4EC.Name = "MODULES_PANEL_UNLICENSED_A4EC"
        Me.MODULES_PANEL_UNLICENSED_A4EC.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_UNLICENSED_A4EC.TabIndex = 1480
        Me.MODULES_PANEL_UNLICENSED_A4EC.Tag = "DCS, Community, LT-ATK, PostWar"
        '
        'MODULES_UNLICENSED_A4EC_LABEL_TITLE
        '
        Me.MODULES_UNLICENSED_A4EC_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_A4EC_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_A4EC_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_A4EC_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_UNLICENSED_A4EC_LABEL_TITLE.Name = "MODULES_UNLICENSED_A4EC_LABEL_TITLE"
        Me.MODULES_UNLICENSED_A4EC_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_UNLICENSED_A4EC_LABEL_TITLE.TabIndex = 1693
        Me.MODULES_UNLICENSED_A4EC_LABEL_TITLE.Text = "A-4E-C SKYHAWK"
        Me.MODULES_UNLICENSED_A4EC_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_UNLICENSED_A4EC_BUTTON_SHOP
        '
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_UNLICENSED_A4EC_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.Name = "MODULES_UNLICENSED_A4EC_BUTTON_SHOP"
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.TabIndex = 1205
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.TabStop = False
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_UNLICENSED_A4EC_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_UNLICENSED_A4EC_BUTTON_MAIN
        '
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A4E
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.Name = "MODULES_UNLICENSED_A4EC_BUTTON_MAIN"
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.TabIndex = 1479
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.TabStop = False
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN, "DCS: A-4E-C Skyhawk Community Module")
        Me.MODULES_UNLICENSED_A4EC_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_UNLICENSED_MB339
        '
        Me.MODULES_PANEL_UNLICENSED_MB339.Controls.Add(Me.MODULES_UNLICENSED_MB339_LABEL_TITLE)
        Me.MODULES_PANEL_UNLICENSED_MB339.Controls.Add(Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS)
        Me.MODULES_PANEL_UNLICENSED_MB339.Controls.Add(Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP)
        Me.MODULES_PANEL_UNLICENSED_MB339.Controls.Add(Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN)
        Me.MODULES_PANEL_UNLICENSED_MB339.Location = New System.Drawing.Point(204, 3)
        Me.MODULES_PANEL_UNLICENSED_MB339.Name = "MODULES_PANEL_UNLICENSED_MB339"
        Me.MODULES_PANEL_UNLICENSED_MB339.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_UNLICENSED_MB339.TabIndex = 1481
        Me.MODULES_PANEL_UNLICENSED_MB339.Tag = "DCS, IndiaFoxtEcho, LT-ATK, PostWar"
        '
        'MODULES_UNLICENSED_MB339_LABEL_TITLE
        '
        Me.MODULES_UNLICENSED_MB339_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_MB339_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_MB339_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_MB339_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_UNLICENSED_MB339_LABEL_TITLE.Name = "MODULES_UNLICENSED_MB339_LABEL_TITLE"
        Me.MODULES_UNLICENSED_MB339_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_UNLICENSED_MB339_LABEL_TITLE.TabIndex = 1693
        Me.MODULES_UNLICENSED_MB339_LABEL_TITLE.Text = "MB-339A/PAN"
        Me.MODULES_UNLICENSED_MB339_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_UNLICENSED_MB339A_BUTTON_MANUALS
        '
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.Name = "MODULES_UNLICENSED_MB339A_BUTTON_MANUALS"
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.TabIndex = 1208
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.TabStop = False
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_UNLICENSED_MB339A_BUTTON_SHOP
        '
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_UNLICENSED_MB339A_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.Name = "MODULES_UNLICENSED_MB339A_BUTTON_SHOP"
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.TabIndex = 1209
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.TabStop = False
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_UNLICENSED_MB339A_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_UNLICENSED_MB339A_BUTTON_MAIN
        '
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_MB339
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.Name = "MODULES_UNLICENSED_MB339A_BUTTON_MAIN"
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.TabIndex = 1478
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.TabStop = False
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN, "DCS: MP-339A Community Module")
        Me.MODULES_UNLICENSED_MB339A_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_UNLICENSED_T45C
        '
        Me.MODULES_PANEL_UNLICENSED_T45C.Controls.Add(Me.MODULES_UNLICENSED_T45C_LABEL_TITLE)
        Me.MODULES_PANEL_UNLICENSED_T45C.Controls.Add(Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS)
        Me.MODULES_PANEL_UNLICENSED_T45C.Controls.Add(Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP)
        Me.MODULES_PANEL_UNLICENSED_T45C.Controls.Add(Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN)
        Me.MODULES_PANEL_UNLICENSED_T45C.Location = New System.Drawing.Point(405, 3)
        Me.MODULES_PANEL_UNLICENSED_T45C.Name = "MODULES_PANEL_UNLICENSED_T45C"
        Me.MODULES_PANEL_UNLICENSED_T45C.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_UNLICENSED_T45C.TabIndex = 1482
        Me.MODULES_PANEL_UNLICENSED_T45C.Tag = "DCS, VNAO, Trainer, Digital"
        '
        'MODULES_UNLICENSED_T45C_LABEL_TITLE
        '
        Me.MODULES_UNLICENSED_T45C_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_T45C_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_T45C_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_T45C_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_UNLICENSED_T45C_LABEL_TITLE.Name = "MODULES_UNLICENSED_T45C_LABEL_TITLE"
        Me.MODULES_UNLICENSED_T45C_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_UNLICENSED_T45C_LABEL_TITLE.TabIndex = 1693
        Me.MODULES_UNLICENSED_T45C_LABEL_TITLE.Text = "T-45C GOSHAWK"
        Me.MODULES_UNLICENSED_T45C_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_UNLICENSED_T45C_BUTTON_MANUALS
        '
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
    End Sub

End Class
