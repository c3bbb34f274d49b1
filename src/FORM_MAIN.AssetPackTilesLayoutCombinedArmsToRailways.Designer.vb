Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart33()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        '
        'MODULES_THEATER_IRAQ_BUTTON_INSTALL
        '
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.Name = "MODULES_THEATER_IRAQ_BUTTON_INSTALL"
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.TabIndex = 1307
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.TabStop = False
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL, "Install Module")
        Me.MODULES_THEATER_IRAQ_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_IRAQ_BUTTON_UNINSTALL
        '
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.Name = "MODULES_THEATER_IRAQ_BUTTON_UNINSTALL"
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.TabIndex = 1308
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_IRAQ_BUTTON_STEAM
        '
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_IRAQ_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.Name = "MODULES_THEATER_IRAQ_BUTTON_STEAM"
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.TabIndex = 1321
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.TabStop = False
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_IRAQ_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_THEATER_IRAQ_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_IRAQ_BUTTON_MANUALS
        '
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_IRAQ_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.Name = "MODULES_THEATER_IRAQ_BUTTON_MANUALS"
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.TabIndex = 1309
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.TabStop = False
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_THEATER_IRAQ_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_IRAQ_BUTTON_SHOP
        '
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_IRAQ_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.Name = "MODULES_THEATER_IRAQ_BUTTON_SHOP"
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.TabIndex = 1310
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.TabStop = False
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_IRAQ_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_THEATER_IRAQ_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_THEATER_IRAQ_CHECKBOX
        '
        Me.MODULES_THEATER_IRAQ_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_THEATER_IRAQ_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_THEATER_IRAQ_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_THEATER_IRAQ_CHECKBOX.Checked = False
        Me.MODULES_THEATER_IRAQ_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_THEATER_IRAQ_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_THEATER_IRAQ_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_IRAQ_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_THEATER_IRAQ_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_THEATER_IRAQ_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_THEATER_IRAQ_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_THEATER_IRAQ_CHECKBOX.Name = "MODULES_THEATER_IRAQ_CHECKBOX"
        Me.MODULES_THEATER_IRAQ_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_THEATER_IRAQ_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_THEATER_IRAQ_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_THEATER_IRAQ_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_THEATER_IRAQ_CHECKBOX.TabIndex = 1304
        Me.MODULES_THEATER_IRAQ_CHECKBOX.TabStop = False
        Me.MODULES_THEATER_IRAQ_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_THEATER_IRAQ_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_IRAQ_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_THEATER_IRAQ_BUTTON_MAIN
        '
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_THEATER_IRAQ
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.Name = "MODULES_THEATER_IRAQ_BUTTON_MAIN"
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.TabIndex = 1484
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.TabStop = False
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_IRAQ_BUTTON_MAIN, "DCS: Afghanistan (Modern) Theater")
        Me.MODULES_THEATER_IRAQ_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'TAB_CONTROL_MODULE_ASSETPACKS
        '
        Me.TAB_CONTROL_MODULE_ASSETPACKS.AutoScroll = True
        Me.TAB_CONTROL_MODULE_ASSETPACKS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_ASSETPACKS.Controls.Add(Me.FLOW_PANEL_ASSETPACKS)
        Me.TAB_CONTROL_MODULE_ASSETPACKS.Font = Nothing
        Me.TAB_CONTROL_MODULE_ASSETPACKS.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_ASSETPACKS.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_ASSETPACKS.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_ASSETPACKS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_ASSETPACKS.Name = "TAB_CONTROL_MODULE_ASSETPACKS"
        Me.TAB_CONTROL_MODULE_ASSETPACKS.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_ASSETPACKS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_ASSETPACKS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MODULE_ASSETPACKS.TabIndex = 5
        Me.TAB_CONTROL_MODULE_ASSETPACKS.Text = "Asset Packs"
        Me.TAB_CONTROL_MODULE_ASSETPACKS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_ASSETPACKS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_ASSETPACKS.ToolTipText = Nothing
        '
        'FLOW_PANEL_ASSETPACKS
        '
        Me.FLOW_PANEL_ASSETPACKS.Controls.Add(Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS)
        Me.FLOW_PANEL_ASSETPACKS.Controls.Add(Me.MODULES_PANEL_ASSETPACK_WWII)
        Me.FLOW_PANEL_ASSETPACKS.Controls.Add(Me.MODULES_PANEL_ASSETPACK_RAILWAYS)
        Me.FLOW_PANEL_ASSETPACKS.Controls.Add(Me.MODULES_PANEL_ASSETPACK_CHINESE)
        Me.FLOW_PANEL_ASSETPACKS.Controls.Add(Me.MODULES_PANEL_ASSETPACK_CVN)
        Me.FLOW_PANEL_ASSETPACKS.Controls.Add(Me.MODULES_PANEL_ASSETPACK_KUZNETSOV)
        Me.FLOW_PANEL_ASSETPACKS.Controls.Add(Me.MODULES_PANEL_ASSETPACK_FALKLANDS)
        Me.FLOW_PANEL_ASSETPACKS.Controls.Add(Me.MODULES_PANEL_ASSETPACK_HEAVYMETAL)
        Me.FLOW_PANEL_ASSETPACKS.Controls.Add(Me.MODULES_PANEL_ASSETPACK_WEAPONS)
        Me.FLOW_PANEL_ASSETPACKS.Controls.Add(Me.MODULES_PANEL_ASSETPACK_MASSUN)
        Me.FLOW_PANEL_ASSETPACKS.Controls.Add(Me.MODULES_PANEL_ASSETPACK_NEW_TEST)
        Me.FLOW_PANEL_ASSETPACKS.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_ASSETPACKS.Name = "FLOW_PANEL_ASSETPACKS"
        Me.FLOW_PANEL_ASSETPACKS.Size = New System.Drawing.Size(1210, 584)
        Me.FLOW_PANEL_ASSETPACKS.TabIndex = 1488
        '
        'MODULES_PANEL_ASSETPACK_COMBINED_ARMS
        '
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.Controls.Add(Me.MODULES_ASSETPACK_COMBINED_ARMS_LABEL_TITLE)
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.Controls.Add(Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL)
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.Controls.Add(Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.Controls.Add(Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM)
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.Controls.Add(Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS)
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.Controls.Add(Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP)
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.Controls.Add(Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX)
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.Controls.Add(Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN)
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.Location = New System.Drawing.Point(3, 3)
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.Name = "MODULES_PANEL_ASSETPACK_COMBINED_ARMS"
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.TabIndex = 1485
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.Tag = "DCS, Eagle Dynamics"
        '
        'MODULES_ASSETPACK_COMBINED_ARMS_LABEL_TITLE
        '
        Me.MODULES_ASSETPACK_COMBINED_ARMS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_COMBINED_ARMS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_COMBINED_ARMS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_COMBINED_ARMS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_LABEL_TITLE.Name = "MODULES_ASSETPACK_COMBINED_ARMS_LABEL_TITLE"
        Me.MODULES_ASSETPACK_COMBINED_ARMS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_LABEL_TITLE.TabIndex = 1696
        Me.MODULES_ASSETPACK_COMBINED_ARMS_LABEL_TITLE.Text = "COMBINED ARMS"
        Me.MODULES_ASSETPACK_COMBINED_ARMS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL
        '
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.Name = "MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL"
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.TabIndex = 1186
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.TabStop = False
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL, "Install Module")
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL
        '
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.Name = "MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL"
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.TabIndex = 1187
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM
        '
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.Name = "MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM"
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.TabIndex = 1319
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.TabStop = False
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS
        '
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.Name = "MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS"
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.TabIndex = 1188
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.TabStop = False
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP
        '
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.Name = "MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP"
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.TabIndex = 1189
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.TabStop = False
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX
        '
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.Checked = False
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.Name = "MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX"
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.TabIndex = 1181
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.TabStop = False
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN
        '
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_ASSETPACK_COMBINEDARMS
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.Name = "MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN"
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.TabIndex = 1482
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.TabStop = False
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN, "DCS: Combined Arms Module")
        Me.MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_ASSETPACK_WWII
        '
        Me.MODULES_PANEL_ASSETPACK_WWII.Controls.Add(Me.MODULES_ASSETPACK_WWII_LABEL_TITLE)
        Me.MODULES_PANEL_ASSETPACK_WWII.Controls.Add(Me.MODULES_ASSETPACK_WWII_CHECKBOX)
        Me.MODULES_PANEL_ASSETPACK_WWII.Controls.Add(Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL)
        Me.MODULES_PANEL_ASSETPACK_WWII.Controls.Add(Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM)
        Me.MODULES_PANEL_ASSETPACK_WWII.Controls.Add(Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_ASSETPACK_WWII.Controls.Add(Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS)
        Me.MODULES_PANEL_ASSETPACK_WWII.Controls.Add(Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP)
        Me.MODULES_PANEL_ASSETPACK_WWII.Controls.Add(Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN)
        Me.MODULES_PANEL_ASSETPACK_WWII.Location = New System.Drawing.Point(204, 3)
        Me.MODULES_PANEL_ASSETPACK_WWII.Name = "MODULES_PANEL_ASSETPACK_WWII"
        Me.MODULES_PANEL_ASSETPACK_WWII.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_ASSETPACK_WWII.TabIndex = 1486
        Me.MODULES_PANEL_ASSETPACK_WWII.Tag = "DCS, Eagle Dynamics"
        '
        'MODULES_ASSETPACK_WWII_LABEL_TITLE
        '
        Me.MODULES_ASSETPACK_WWII_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_WWII_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_WWII_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_WWII_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_ASSETPACK_WWII_LABEL_TITLE.Name = "MODULES_ASSETPACK_WWII_LABEL_TITLE"
        Me.MODULES_ASSETPACK_WWII_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_ASSETPACK_WWII_LABEL_TITLE.TabIndex = 1696
        Me.MODULES_ASSETPACK_WWII_LABEL_TITLE.Text = "WWII ASSETS PACK"
        Me.MODULES_ASSETPACK_WWII_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_ASSETPACK_WWII_CHECKBOX
        '
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.Checked = False
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.Name = "MODULES_ASSETPACK_WWII_CHECKBOX"
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.TabIndex = 1184
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.TabStop = False
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_ASSETPACK_WWII_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_WWII_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_ASSETPACK_WWII_BUTTON_INSTALL
        '
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ASSETPACK_WWII_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.Name = "MODULES_ASSETPACK_WWII_BUTTON_INSTALL"
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.TabIndex = 1190
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.TabStop = False
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL, "Install Module")
        Me.MODULES_ASSETPACK_WWII_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_ASSETPACK_WWII_BUTTON_STEAM
        '
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_ASSETPACK_WWII_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.Name = "MODULES_ASSETPACK_WWII_BUTTON_STEAM"
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.TabIndex = 1320
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.TabStop = False
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_ASSETPACK_WWII_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL
        '
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.Name = "MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL"
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.TabIndex = 1191
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_ASSETPACK_WWII_BUTTON_MANUALS
        '
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_ASSETPACK_WWII_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.Name = "MODULES_ASSETPACK_WWII_BUTTON_MANUALS"
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.TabIndex = 1192
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.TabStop = False
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_ASSETPACK_WWII_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_ASSETPACK_WWII_BUTTON_SHOP
        '
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_ASSETPACK_WWII_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.Name = "MODULES_ASSETPACK_WWII_BUTTON_SHOP"
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.TabIndex = 1193
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.TabStop = False
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_ASSETPACK_WWII_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_ASSETPACK_WWII_BUTTON_MAIN
        '
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_ASSETPACK_WWII_ASSETS
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.Name = "MODULES_ASSETPACK_WWII_BUTTON_MAIN"
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.TabIndex = 1483
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.TabStop = False
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN, "DCS: World War II Assests Pack")
        Me.MODULES_ASSETPACK_WWII_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_ASSETPACK_RAILWAYS
        '
        Me.MODULES_PANEL_ASSETPACK_RAILWAYS.Controls.Add(Me.MODULES_ASSETPACK_RAILWAYS_LABEL_TITLE)
        Me.MODULES_PANEL_ASSETPACK_RAILWAYS.Controls.Add(Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN)
        Me.MODULES_PANEL_ASSETPACK_RAILWAYS.Location = New System.Drawing.Point(405, 3)
        Me.MODULES_PANEL_ASSETPACK_RAILWAYS.Name = "MODULES_PANEL_ASSETPACK_RAILWAYS"
        Me.MODULES_PANEL_ASSETPACK_RAILWAYS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_ASSETPACK_RAILWAYS.TabIndex = 1493
        Me.MODULES_PANEL_ASSETPACK_RAILWAYS.Tag = "DCS, EagleDynamics"
        '
        'MODULES_ASSETPACK_RAILWAYS_LABEL_TITLE
        '
        Me.MODULES_ASSETPACK_RAILWAYS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_RAILWAYS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_RAILWAYS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_RAILWAYS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_ASSETPACK_RAILWAYS_LABEL_TITLE.Name = "MODULES_ASSETPACK_RAILWAYS_LABEL_TITLE"
        Me.MODULES_ASSETPACK_RAILWAYS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_ASSETPACK_RAILWAYS_LABEL_TITLE.TabIndex = 1696
        Me.MODULES_ASSETPACK_RAILWAYS_LABEL_TITLE.Text = "RAILWAYS ASSET PACK"
        Me.MODULES_ASSETPACK_RAILWAYS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN
        '
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_ASSETPACK_RAILWAYS
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.Name = "MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN"
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.TabIndex = 1484
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.TabStop = False
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_ASSETPACK_RAILWAYS_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_ASSETPACK_CHINESE
        '
        Me.MODULES_PANEL_ASSETPACK_CHINESE.Controls.Add(Me.MODULES_ASSETPACK_CHINESE_LABEL_TITLE)
        Me.MODULES_PANEL_ASSETPACK_CHINESE.Controls.Add(Me.MODULES_ASSETPACK_CHINESE_BUTTON_MAIN)
        Me.MODULES_PANEL_ASSETPACK_CHINESE.Location = New System.Drawing.Point(606, 3)
        Me.MODULES_PANEL_ASSETPACK_CHINESE.Name = "MODULES_PANEL_ASSETPACK_CHINESE"
        Me.MODULES_PANEL_ASSETPACK_CHINESE.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_ASSETPACK_CHINESE.TabIndex = 1489
    End Sub

End Class
