Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: the following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart38()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Button_INSTALL_SINAI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_SINAI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_INSTALL_SINAI.Location = New System.Drawing.Point(34, 266)
        Button_INSTALL_SINAI.Name = "Button_INSTALL_SINAI"
        Button_INSTALL_SINAI.Size = New System.Drawing.Size(16, 16)
        Button_INSTALL_SINAI.TabIndex = 1287
        Button_INSTALL_SINAI.TabStop = False
        Button_INSTALL_SINAI.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_SINAI, "Install Module")
        Button_INSTALL_SINAI.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_SINAI
        '
        Button_UNINSTALL_SINAI.BackColor = System.Drawing.Color.White
        Button_UNINSTALL_SINAI.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_SINAI.BackgroundImage"), System.Drawing.Image)
        Button_UNINSTALL_SINAI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_UNINSTALL_SINAI.Cursor = System.Windows.Forms.Cursors.Hand
        Button_UNINSTALL_SINAI.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_SINAI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_UNINSTALL_SINAI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_SINAI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_UNINSTALL_SINAI.Location = New System.Drawing.Point(56, 266)
        Button_UNINSTALL_SINAI.Name = "Button_UNINSTALL_SINAI"
        Button_UNINSTALL_SINAI.Size = New System.Drawing.Size(16, 16)
        Button_UNINSTALL_SINAI.TabIndex = 1288
        Button_UNINSTALL_SINAI.TabStop = False
        Button_UNINSTALL_SINAI.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_SINAI, "Uninstall Module")
        Button_UNINSTALL_SINAI.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_SINAI
        '
        Button_MANUAL_SINAI.BackColor = System.Drawing.Color.White
        Button_MANUAL_SINAI.BackgroundImage = CType(resources.GetObject("Button_MANUAL_SINAI.BackgroundImage"), System.Drawing.Image)
        Button_MANUAL_SINAI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_MANUAL_SINAI.Cursor = System.Windows.Forms.Cursors.Hand
        Button_MANUAL_SINAI.FlatAppearance.BorderSize = 0
        Button_MANUAL_SINAI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_MANUAL_SINAI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_SINAI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_MANUAL_SINAI.Location = New System.Drawing.Point(79, 266)
        Button_MANUAL_SINAI.Name = "Button_MANUAL_SINAI"
        Button_MANUAL_SINAI.Size = New System.Drawing.Size(16, 16)
        Button_MANUAL_SINAI.TabIndex = 1289
        Button_MANUAL_SINAI.TabStop = False
        Button_MANUAL_SINAI.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_SINAI, "Module Manuals")
        Button_MANUAL_SINAI.UseVisualStyleBackColor = False
        '
        'Button_SHOP_SINAI
        '
        Button_SHOP_SINAI.BackColor = System.Drawing.Color.White
        Button_SHOP_SINAI.BackgroundImage = CType(resources.GetObject("Button_SHOP_SINAI.BackgroundImage"), System.Drawing.Image)
        Button_SHOP_SINAI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SHOP_SINAI.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SHOP_SINAI.FlatAppearance.BorderSize = 0
        Button_SHOP_SINAI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SHOP_SINAI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_SINAI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SHOP_SINAI.Location = New System.Drawing.Point(102, 266)
        Button_SHOP_SINAI.Name = "Button_SHOP_SINAI"
        Button_SHOP_SINAI.Size = New System.Drawing.Size(16, 16)
        Button_SHOP_SINAI.TabIndex = 1290
        Button_SHOP_SINAI.TabStop = False
        Button_SHOP_SINAI.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_SINAI, "Module ED E-Shop Page")
        Button_SHOP_SINAI.UseVisualStyleBackColor = False
        '
        'Button_STEAM_SINAI
        '
        Button_STEAM_SINAI.BackColor = System.Drawing.Color.White
        Button_STEAM_SINAI.BackgroundImage = CType(resources.GetObject("Button_STEAM_SINAI.BackgroundImage"), System.Drawing.Image)
        Button_STEAM_SINAI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_STEAM_SINAI.Cursor = System.Windows.Forms.Cursors.Hand
        Button_STEAM_SINAI.FlatAppearance.BorderSize = 0
        Button_STEAM_SINAI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_STEAM_SINAI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_SINAI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_STEAM_SINAI.Location = New System.Drawing.Point(124, 266)
        Button_STEAM_SINAI.Name = "Button_STEAM_SINAI"
        Button_STEAM_SINAI.Size = New System.Drawing.Size(16, 16)
        Button_STEAM_SINAI.TabIndex = 1317
        Button_STEAM_SINAI.TabStop = False
        Button_STEAM_SINAI.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_SINAI, "Module Steam Shop Page")
        Button_STEAM_SINAI.UseVisualStyleBackColor = False
        '
        'Button_SINAI
        '
        Button_SINAI.BackgroundImage = My.Resources.Resources.MODULE_SINAI
        Button_SINAI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Button_SINAI.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SINAI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SINAI.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_SINAI.ForeColor = System.Drawing.Color.Black
        Button_SINAI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SINAI.Location = New System.Drawing.Point(4, 4)
        Button_SINAI.Name = "Button_SINAI"
        Button_SINAI.Size = New System.Drawing.Size(190, 282)
        Button_SINAI.TabIndex = 1488
        Button_SINAI.TabStop = False
        Button_SINAI.Tag = "MODULE"
        Button_SINAI.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Button_SINAI.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SINAI, "DCS: Normandy 2.0 (Historical) Theater")
        Button_SINAI.UseVisualStyleBackColor = True
        '
        'TAB_CONTROL_MODULE_ASSETPACKS
        '
        TAB_CONTROL_MODULE_ASSETPACKS.AutoScroll = True
        TAB_CONTROL_MODULE_ASSETPACKS.BaseColor = System.Drawing.Color.White
        TAB_CONTROL_MODULE_ASSETPACKS.Controls.Add(FLOW_PANEL_ASSETPACKS)
        TAB_CONTROL_MODULE_ASSETPACKS.Font = Nothing
        TAB_CONTROL_MODULE_ASSETPACKS.ImageIndex = 0
        TAB_CONTROL_MODULE_ASSETPACKS.ImageKey = Nothing
        TAB_CONTROL_MODULE_ASSETPACKS.IsDerivedStyle = True
        TAB_CONTROL_MODULE_ASSETPACKS.Location = New System.Drawing.Point(4, 42)
        TAB_CONTROL_MODULE_ASSETPACKS.Name = "TAB_CONTROL_MODULE_ASSETPACKS"
        TAB_CONTROL_MODULE_ASSETPACKS.Size = New System.Drawing.Size(1234, 586)
        TAB_CONTROL_MODULE_ASSETPACKS.Style = MetroSet_UI.Enums.Style.Light
        TAB_CONTROL_MODULE_ASSETPACKS.StyleManager = StyleManager1
        TAB_CONTROL_MODULE_ASSETPACKS.TabIndex = 5
        TAB_CONTROL_MODULE_ASSETPACKS.Text = "Asset Packs"
        TAB_CONTROL_MODULE_ASSETPACKS.ThemeAuthor = "Narwin"
        TAB_CONTROL_MODULE_ASSETPACKS.ThemeName = "MetroLight"
        TAB_CONTROL_MODULE_ASSETPACKS.ToolTipText = Nothing
        '
        'FLOW_PANEL_ASSETPACKS
        '
        FLOW_PANEL_ASSETPACKS.Controls.Add(Panel_CA)
        FLOW_PANEL_ASSETPACKS.Controls.Add(Panel_WW2ASSETS)
        FLOW_PANEL_ASSETPACKS.Controls.Add(Panel_CVN)
        FLOW_PANEL_ASSETPACKS.Controls.Add(Panel_TEST)
        FLOW_PANEL_ASSETPACKS.Location = New System.Drawing.Point(0, 0)
        FLOW_PANEL_ASSETPACKS.Name = "FLOW_PANEL_ASSETPACKS"
        FLOW_PANEL_ASSETPACKS.Size = New System.Drawing.Size(1200, 386)
        FLOW_PANEL_ASSETPACKS.TabIndex = 1488
        '
        'Panel_CA
        '
        Panel_CA.Controls.Add(Button_INSTALL_CA)
        Panel_CA.Controls.Add(Button_UNINSTALL_CA)
        Panel_CA.Controls.Add(Button_STEAM_CARMS)
        Panel_CA.Controls.Add(Button_MANUAL_CA)
        Panel_CA.Controls.Add(Button_SHOP_CA)
        Panel_CA.Controls.Add(MetroSetCheckBox_CA)
        Panel_CA.Controls.Add(Button_CA)
        Panel_CA.Location = New System.Drawing.Point(3, 3)
        Panel_CA.Name = "Panel_CA"
        Panel_CA.Size = New System.Drawing.Size(195, 286)
        Panel_CA.TabIndex = 1485
        Panel_CA.Tag = "DCS, Eagle Dynamics"
        '
        'Button_INSTALL_CA
        '
        Button_INSTALL_CA.BackColor = System.Drawing.Color.White
        Button_INSTALL_CA.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CA.BackgroundImage"), System.Drawing.Image)
        Button_INSTALL_CA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_INSTALL_CA.Cursor = System.Windows.Forms.Cursors.Hand
        Button_INSTALL_CA.FlatAppearance.BorderSize = 0
        Button_INSTALL_CA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_INSTALL_CA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_CA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_INSTALL_CA.Location = New System.Drawing.Point(34, 266)
        Button_INSTALL_CA.Name = "Button_INSTALL_CA"
        Button_INSTALL_CA.Size = New System.Drawing.Size(16, 16)
        Button_INSTALL_CA.TabIndex = 1186
        Button_INSTALL_CA.TabStop = False
        Button_INSTALL_CA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_CA, "Install Module")
        Button_INSTALL_CA.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CA
        '
        Button_UNINSTALL_CA.BackColor = System.Drawing.Color.White
        Button_UNINSTALL_CA.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CA.BackgroundImage"), System.Drawing.Image)
        Button_UNINSTALL_CA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_UNINSTALL_CA.Cursor = System.Windows.Forms.Cursors.Hand
        Button_UNINSTALL_CA.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_CA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_UNINSTALL_CA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_CA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_UNINSTALL_CA.Location = New System.Drawing.Point(56, 266)
        Button_UNINSTALL_CA.Name = "Button_UNINSTALL_CA"
        Button_UNINSTALL_CA.Size = New System.Drawing.Size(16, 16)
        Button_UNINSTALL_CA.TabIndex = 1187
        Button_UNINSTALL_CA.TabStop = False
        Button_UNINSTALL_CA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_CA, "Uninstall Module")
        Button_UNINSTALL_CA.UseVisualStyleBackColor = False
        '
        'Button_STEAM_CARMS
        '
        Button_STEAM_CARMS.BackColor = System.Drawing.Color.White
        Button_STEAM_CARMS.BackgroundImage = CType(resources.GetObject("Button_STEAM_CARMS.BackgroundImage"), System.Drawing.Image)
        Button_STEAM_CARMS.Cursor = System.Windows.Forms.Cursors.Hand
        Button_STEAM_CARMS.FlatAppearance.BorderSize = 0
        Button_STEAM_CARMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_STEAM_CARMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_CARMS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_STEAM_CARMS.Location = New System.Drawing.Point(124, 266)
        Button_STEAM_CARMS.Name = "Button_STEAM_CARMS"
        Button_STEAM_CARMS.Size = New System.Drawing.Size(16, 16)
        Button_STEAM_CARMS.TabIndex = 1319
        Button_STEAM_CARMS.TabStop = False
        Button_STEAM_CARMS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_CARMS, "Module Steam Shop Page")
        Button_STEAM_CARMS.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CA
        '
        Button_MANUAL_CA.BackColor = System.Drawing.Color.White
        Button_MANUAL_CA.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CA.BackgroundImage"), System.Drawing.Image)
        Button_MANUAL_CA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_MANUAL_CA.Cursor = System.Windows.Forms.Cursors.Hand
        Button_MANUAL_CA.FlatAppearance.BorderSize = 0
        Button_MANUAL_CA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_MANUAL_CA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_CA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_MANUAL_CA.Location = New System.Drawing.Point(79, 266)
        Button_MANUAL_CA.Name = "Button_MANUAL_CA"
        Button_MANUAL_CA.Size = New System.Drawing.Size(16, 16)
        Button_MANUAL_CA.TabIndex = 1188
        Button_MANUAL_CA.TabStop = False
        Button_MANUAL_CA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_CA, "Module Manuals")
        Button_MANUAL_CA.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CA
        '
        Button_SHOP_CA.BackColor = System.Drawing.Color.White
        Button_SHOP_CA.BackgroundImage = CType(resources.GetObject("Button_SHOP_CA.BackgroundImage"), System.Drawing.Image)
        Button_SHOP_CA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SHOP_CA.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SHOP_CA.FlatAppearance.BorderSize = 0
        Button_SHOP_CA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SHOP_CA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_CA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SHOP_CA.Location = New System.Drawing.Point(102, 266)
        Button_SHOP_CA.Name = "Button_SHOP_CA"
        Button_SHOP_CA.Size = New System.Drawing.Size(16, 16)
        Button_SHOP_CA.TabIndex = 1189
        Button_SHOP_CA.TabStop = False
        Button_SHOP_CA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_CA, "Module ED E-Shop Page")
        Button_SHOP_CA.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CA
        '
        MetroSetCheckBox_CA.BackColor = System.Drawing.Color.Transparent
        MetroSetCheckBox_CA.BackgroundColor = System.Drawing.Color.White
        MetroSetCheckBox_CA.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox_CA.Checked = False
        MetroSetCheckBox_CA.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox_CA.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_CA.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetCheckBox_CA.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox_CA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_CA.IsDerivedStyle = True
        MetroSetCheckBox_CA.Location = New System.Drawing.Point(11, 266)
        MetroSetCheckBox_CA.Name = "MetroSetCheckBox_CA"
        MetroSetCheckBox_CA.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_CA.Size = New System.Drawing.Size(17, 16)
        MetroSetCheckBox_CA.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_CA.StyleManager = StyleManager1
        MetroSetCheckBox_CA.TabIndex = 1181
        MetroSetCheckBox_CA.TabStop = False
        MetroSetCheckBox_CA.ThemeAuthor = "Narwin"
        MetroSetCheckBox_CA.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_CA, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_CA
        '
        Button_CA.BackgroundImage = My.Resources.Resources.MODULE_COMBINEDARMS
        Button_CA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Button_CA.Cursor = System.Windows.Forms.Cursors.Hand
        Button_CA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_CA.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_CA.ForeColor = System.Drawing.Color.Black
        Button_CA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_CA.Location = New System.Drawing.Point(4, 4)
        Button_CA.Name = "Button_CA"
        Button_CA.Size = New System.Drawing.Size(190, 282)
        Button_CA.TabIndex = 1482
        Button_CA.TabStop = False
        Button_CA.Tag = "MODULE"
        Button_CA.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Button_CA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_CA, "DCS: Combined Arms Module")
        Button_CA.UseVisualStyleBackColor = True
        '
        'Panel_WW2ASSETS
        '
        Panel_WW2ASSETS.Controls.Add(MetroSetCheckBox_WWII_ASSETS)
        Panel_WW2ASSETS.Controls.Add(Button_INSTALL_WWII_ASSETS)
        Panel_WW2ASSETS.Controls.Add(Button_STEAM_WWIIASSETS)
        Panel_WW2ASSETS.Controls.Add(Button_UNINSTALL_WWII_ASSETS)
        Panel_WW2ASSETS.Controls.Add(Button_MANUAL_WWII_ASSETS)
        Panel_WW2ASSETS.Controls.Add(Button_SHOP_WWII_ASSETS)
        Panel_WW2ASSETS.Controls.Add(Button_WWII_ASSETS)
        Panel_WW2ASSETS.Location = New System.Drawing.Point(204, 3)
        Panel_WW2ASSETS.Name = "Panel_WW2ASSETS"
        Panel_WW2ASSETS.Size = New System.Drawing.Size(195, 286)
        Panel_WW2ASSETS.TabIndex = 1486
        Panel_WW2ASSETS.Tag = "DCS, Eagle Dynamics"
        '
        'MetroSetCheckBox_WWII_ASSETS
        '
        MetroSetCheckBox_WWII_ASSETS.BackColor = System.Drawing.Color.Transparent
        MetroSetCheckBox_WWII_ASSETS.BackgroundColor = System.Drawing.Color.White
        MetroSetCheckBox_WWII_ASSETS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox_WWII_ASSETS.Checked = False
        MetroSetCheckBox_WWII_ASSETS.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox_WWII_ASSETS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_WWII_ASSETS.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetCheckBox_WWII_ASSETS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox_WWII_ASSETS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_WWII_ASSETS.IsDerivedStyle = True
        MetroSetCheckBox_WWII_ASSETS.Location = New System.Drawing.Point(11, 266)
        MetroSetCheckBox_WWII_ASSETS.Name = "MetroSetCheckBox_WWII_ASSETS"
        MetroSetCheckBox_WWII_ASSETS.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_WWII_ASSETS.Size = New System.Drawing.Size(17, 16)
        MetroSetCheckBox_WWII_ASSETS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_WWII_ASSETS.StyleManager = StyleManager1
        MetroSetCheckBox_WWII_ASSETS.TabIndex = 1184
        MetroSetCheckBox_WWII_ASSETS.TabStop = False
        MetroSetCheckBox_WWII_ASSETS.ThemeAuthor = "Narwin"
        MetroSetCheckBox_WWII_ASSETS.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_WWII_ASSETS, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_WWII_ASSETS
        '
        Button_INSTALL_WWII_ASSETS.BackColor = System.Drawing.Color.White
        Button_INSTALL_WWII_ASSETS.BackgroundImage = CType(resources.GetObject("Button_INSTALL_WWII_ASSETS.BackgroundImage"), System.Drawing.Image)
        Button_INSTALL_WWII_ASSETS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_INSTALL_WWII_ASSETS.Cursor = System.Windows.Forms.Cursors.Hand
        Button_INSTALL_WWII_ASSETS.FlatAppearance.BorderSize = 0
        Button_INSTALL_WWII_ASSETS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_INSTALL_WWII_ASSETS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_WWII_ASSETS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_INSTALL_WWII_ASSETS.Location = New System.Drawing.Point(34, 266)
        Button_INSTALL_WWII_ASSETS.Name = "Button_INSTALL_WWII_ASSETS"
        Button_INSTALL_WWII_ASSETS.Size = New System.Drawing.Size(16, 16)
        Button_INSTALL_WWII_ASSETS.TabIndex = 1190
        Button_INSTALL_WWII_ASSETS.TabStop = False
        Button_INSTALL_WWII_ASSETS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_WWII_ASSETS, "Install Module")
        Button_INSTALL_WWII_ASSETS.UseVisualStyleBackColor = False
        '
        'Button_STEAM_WWIIASSETS
        '
        Button_STEAM_WWIIASSETS.BackColor = System.Drawing.Color.White
        Button_STEAM_WWIIASSETS.BackgroundImage = CType(resources.GetObject("Button_STEAM_WWIIASSETS.BackgroundImage"), System.Drawing.Image)
        Button_STEAM_WWIIASSETS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_STEAM_WWIIASSETS.Cursor = System.Windows.Forms.Cursors.Hand
        Button_STEAM_WWIIASSETS.FlatAppearance.BorderSize = 0
        Button_STEAM_WWIIASSETS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_STEAM_WWIIASSETS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_WWIIASSETS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_STEAM_WWIIASSETS.Location = New System.Drawing.Point(124, 266)
        Button_STEAM_WWIIASSETS.Name = "Button_STEAM_WWIIASSETS"
        Button_STEAM_WWIIASSETS.Size = New System.Drawing.Size(16, 16)
        Button_STEAM_WWIIASSETS.TabIndex = 1320
        Button_STEAM_WWIIASSETS.TabStop = False
        Button_STEAM_WWIIASSETS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_WWIIASSETS, "Module Steam Shop Page")
        Button_STEAM_WWIIASSETS.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_WWII_ASSETS
        '
        Button_UNINSTALL_WWII_ASSETS.BackColor = System.Drawing.Color.White
        Button_UNINSTALL_WWII_ASSETS.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_WWII_ASSETS.BackgroundImage"), System.Drawing.Image)
        Button_UNINSTALL_WWII_ASSETS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_UNINSTALL_WWII_ASSETS.Cursor = System.Windows.Forms.Cursors.Hand
        Button_UNINSTALL_WWII_ASSETS.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_WWII_ASSETS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_UNINSTALL_WWII_ASSETS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_WWII_ASSETS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_UNINSTALL_WWII_ASSETS.Location = New System.Drawing.Point(56, 266)
        Button_UNINSTALL_WWII_ASSETS.Name = "Button_UNINSTALL_WWII_ASSETS"
        Button_UNINSTALL_WWII_ASSETS.Size = New System.Drawing.Size(16, 16)
        Button_UNINSTALL_WWII_ASSETS.TabIndex = 1191
        Button_UNINSTALL_WWII_ASSETS.TabStop = False
        Button_UNINSTALL_WWII_ASSETS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_WWII_ASSETS, "Uninstall Module")
        Button_UNINSTALL_WWII_ASSETS.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_WWII_ASSETS
        '
        Button_MANUAL_WWII_ASSETS.BackColor = System.Drawing.Color.White
        Button_MANUAL_WWII_ASSETS.BackgroundImage = CType(resources.GetObject("Button_MANUAL_WWII_ASSETS.BackgroundImage"), System.Drawing.Image)
        Button_MANUAL_WWII_ASSETS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_MANUAL_WWII_ASSETS.Cursor = System.Windows.Forms.Cursors.Hand
        Button_MANUAL_WWII_ASSETS.FlatAppearance.BorderSize = 0
        Button_MANUAL_WWII_ASSETS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_MANUAL_WWII_ASSETS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_WWII_ASSETS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_MANUAL_WWII_ASSETS.Location = New System.Drawing.Point(79, 266)
        Button_MANUAL_WWII_ASSETS.Name = "Button_MANUAL_WWII_ASSETS"
        Button_MANUAL_WWII_ASSETS.Size = New System.Drawing.Size(16, 16)
        Button_MANUAL_WWII_ASSETS.TabIndex = 1192
        Button_MANUAL_WWII_ASSETS.TabStop = False
        Button_MANUAL_WWII_ASSETS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_WWII_ASSETS, "Module Manuals")
        Button_MANUAL_WWII_ASSETS.UseVisualStyleBackColor = False
        '
        'Button_SHOP_WWII_ASSETS
        '
        Button_SHOP_WWII_ASSETS.BackColor = System.Drawing.Color.White
        Button_SHOP_WWII_ASSETS.BackgroundImage = CType(resources.GetObject("Button_SHOP_WWII_ASSETS.BackgroundImage"), System.Drawing.Image)
        Button_SHOP_WWII_ASSETS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SHOP_WWII_ASSETS.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SHOP_WWII_ASSETS.FlatAppearance.BorderSize = 0
        Button_SHOP_WWII_ASSETS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SHOP_WWII_ASSETS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_WWII_ASSETS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SHOP_WWII_ASSETS.Location = New System.Drawing.Point(102, 266)
        Button_SHOP_WWII_ASSETS.Name = "Button_SHOP_WWII_ASSETS"
        Button_SHOP_WWII_ASSETS.Size = New System.Drawing.Size(16, 16)
        Button_SHOP_WWII_ASSETS.TabIndex = 1193
        Button_SHOP_WWII_ASSETS.TabStop = False
        Button_SHOP_WWII_ASSETS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_WWII_ASSETS, "Module ED E-Shop Page")
        Button_SHOP_WWII_ASSETS.UseVisualStyleBackColor = False
        '
        'Button_WWII_ASSETS
        '
        Button_WWII_ASSETS.BackgroundImage = My.Resources.Resources.MODULE_WWIIASSETS
        Button_WWII_ASSETS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Button_WWII_ASSETS.Cursor = System.Windows.Forms.Cursors.Hand
        Button_WWII_ASSETS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_WWII_ASSETS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_WWII_ASSETS.ForeColor = System.Drawing.Color.Black
        Button_WWII_ASSETS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_WWII_ASSETS.Location = New System.Drawing.Point(4, 4)
        Button_WWII_ASSETS.Name = "Button_WWII_ASSETS"
        Button_WWII_ASSETS.Size = New System.Drawing.Size(190, 282)
        Button_WWII_ASSETS.TabIndex = 1483
        Button_WWII_ASSETS.TabStop = False
        Button_WWII_ASSETS.Tag = "MODULE"
        Button_WWII_ASSETS.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Button_WWII_ASSETS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_WWII_ASSETS, "DCS: World War II Assests Pack")
        Button_WWII_ASSETS.UseVisualStyleBackColor = True
        '
        'Panel_CVN
        '
        Panel_CVN.Controls.Add(MetroSetCheckBox_SUPERCARRIER)
        Panel_CVN.Controls.Add(Button_INSTALL_SUPERCARRIER)
        Panel_CVN.Controls.Add(Button_STEAM_SUPERCARRIER)
        Panel_CVN.Controls.Add(Button_UNINSTALL_SUPERCARRIER)
        Panel_CVN.Controls.Add(Button_SHOP_SUPERCARRIER)
        Panel_CVN.Controls.Add(Button_MANUAL_SUPERCARRIER)
        Panel_CVN.Controls.Add(Button_SUPERCARRIER)
        Panel_CVN.Location = New System.Drawing.Point(405, 3)
        Panel_CVN.Name = "Panel_CVN"
        Panel_CVN.Size = New System.Drawing.Size(195, 286)
        Panel_CVN.TabIndex = 1487
        Panel_CVN.Tag = "DCS, Eagle Dynamics"
        '
        'MetroSetCheckBox_SUPERCARRIER
        '
        MetroSetCheckBox_SUPERCARRIER.BackColor = System.Drawing.Color.Transparent
        MetroSetCheckBox_SUPERCARRIER.BackgroundColor = System.Drawing.Color.White
        MetroSetCheckBox_SUPERCARRIER.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox_SUPERCARRIER.Checked = False
        MetroSetCheckBox_SUPERCARRIER.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox_SUPERCARRIER.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_SUPERCARRIER.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetCheckBox_SUPERCARRIER.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox_SUPERCARRIER.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_SUPERCARRIER.IsDerivedStyle = True
        MetroSetCheckBox_SUPERCARRIER.Location = New System.Drawing.Point(11, 266)
        MetroSetCheckBox_SUPERCARRIER.Name = "MetroSetCheckBox_SUPERCARRIER"
        MetroSetCheckBox_SUPERCARRIER.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_SUPERCARRIER.Size = New System.Drawing.Size(17, 16)
        MetroSetCheckBox_SUPERCARRIER.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_SUPERCARRIER.StyleManager = StyleManager1
        MetroSetCheckBox_SUPERCARRIER.TabIndex = 1185
        MetroSetCheckBox_SUPERCARRIER.TabStop = False
        MetroSetCheckBox_SUPERCARRIER.ThemeAuthor = "Narwin"
        MetroSetCheckBox_SUPERCARRIER.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_SUPERCARRIER, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_SUPERCARRIER
        '
        Button_INSTALL_SUPERCARRIER.BackColor = System.Drawing.Color.White
        Button_INSTALL_SUPERCARRIER.BackgroundImage = CType(resources.GetObject("Button_INSTALL_SUPERCARRIER.BackgroundImage"), System.Drawing.Image)
        Button_INSTALL_SUPERCARRIER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_INSTALL_SUPERCARRIER.Cursor = System.Windows.Forms.Cursors.Hand
        Button_INSTALL_SUPERCARRIER.FlatAppearance.BorderSize = 0
        Button_INSTALL_SUPERCARRIER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_INSTALL_SUPERCARRIER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_SUPERCARRIER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_INSTALL_SUPERCARRIER.Location = New System.Drawing.Point(34, 266)
        Button_INSTALL_SUPERCARRIER.Name = "Button_INSTALL_SUPERCARRIER"
        Button_INSTALL_SUPERCARRIER.Size = New System.Drawing.Size(16, 16)
        Button_INSTALL_SUPERCARRIER.TabIndex = 1194
        Button_INSTALL_SUPERCARRIER.TabStop = False
        Button_INSTALL_SUPERCARRIER.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_SUPERCARRIER, "Install Module")
        Button_INSTALL_SUPERCARRIER.UseVisualStyleBackColor = False
        '
        'Button_STEAM_SUPERCARRIER
        '
        Button_STEAM_SUPERCARRIER.BackColor = System.Drawing.Color.White
        Button_STEAM_SUPERCARRIER.BackgroundImage = CType(resources.GetObject("Button_STEAM_SUPERCARRIER.BackgroundImage"), System.Drawing.Image)
        Button_STEAM_SUPERCARRIER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_STEAM_SUPERCARRIER.Cursor = System.Windows.Forms.Cursors.Hand
        Button_STEAM_SUPERCARRIER.FlatAppearance.BorderSize = 0
        Button_STEAM_SUPERCARRIER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_STEAM_SUPERCARRIER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_SUPERCARRIER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_STEAM_SUPERCARRIER.Location = New System.Drawing.Point(124, 266)
        Button_STEAM_SUPERCARRIER.Name = "Button_STEAM_SUPERCARRIER"
        Button_STEAM_SUPERCARRIER.Size = New System.Drawing.Size(16, 16)
        Button_STEAM_SUPERCARRIER.TabIndex = 1321
        Button_STEAM_SUPERCARRIER.TabStop = False
        Button_STEAM_SUPERCARRIER.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_SUPERCARRIER, "Module Steam Shop Page")
        Button_STEAM_SUPERCARRIER.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_SUPERCARRIER
        '
        Button_UNINSTALL_SUPERCARRIER.BackColor = System.Drawing.Color.White
        Button_UNINSTALL_SUPERCARRIER.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_SUPERCARRIER.BackgroundImage"), System.Drawing.Image)
        Button_UNINSTALL_SUPERCARRIER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_UNINSTALL_SUPERCARRIER.Cursor = System.Windows.Forms.Cursors.Hand
        Button_UNINSTALL_SUPERCARRIER.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_SUPERCARRIER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_UNINSTALL_SUPERCARRIER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_SUPERCARRIER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_UNINSTALL_SUPERCARRIER.Location = New System.Drawing.Point(56, 266)
        Button_UNINSTALL_SUPERCARRIER.Name = "Button_UNINSTALL_SUPERCARRIER"
        Button_UNINSTALL_SUPERCARRIER.Size = New System.Drawing.Size(16, 16)
        Button_UNINSTALL_SUPERCARRIER.TabIndex = 1195
        Button_UNINSTALL_SUPERCARRIER.TabStop = False
        Button_UNINSTALL_SUPERCARRIER.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_SUPERCARRIER, "Uninstall Module")
        Button_UNINSTALL_SUPERCARRIER.UseVisualStyleBackColor = False
        '
        'Button_SHOP_SUPERCARRIER
        '
        Button_SHOP_SUPERCARRIER.BackColor = System.Drawing.Color.White
        Button_SHOP_SUPERCARRIER.BackgroundImage = CType(resources.GetObject("Button_SHOP_SUPERCARRIER.BackgroundImage"), System.Drawing.Image)
        Button_SHOP_SUPERCARRIER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SHOP_SUPERCARRIER.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SHOP_SUPERCARRIER.FlatAppearance.BorderSize = 0
        Button_SHOP_SUPERCARRIER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SHOP_SUPERCARRIER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_SUPERCARRIER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SHOP_SUPERCARRIER.Location = New System.Drawing.Point(102, 266)
        Button_SHOP_SUPERCARRIER.Name = "Button_SHOP_SUPERCARRIER"
        Button_SHOP_SUPERCARRIER.Size = New System.Drawing.Size(16, 16)
        Button_SHOP_SUPERCARRIER.TabIndex = 1197
        Button_SHOP_SUPERCARRIER.TabStop = False
        Button_SHOP_SUPERCARRIER.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_SUPERCARRIER, "Module ED E-Shop Page")
        Button_SHOP_SUPERCARRIER.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_SUPERCARRIER
        '
        Button_MANUAL_SUPERCARRIER.BackColor = System.Drawing.Color.White
        Button_MANUAL_SUPERCARRIER.BackgroundImage = CType(resources.GetObject("Button_MANUAL_SUPERCARRIER.BackgroundImage"), System.Drawing.Image)
        Button_MANUAL_SUPERCARRIER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_MANUAL_SUPERCARRIER.Cursor = System.Windows.Forms.Cursors.Hand
        Button_MANUAL_SUPERCARRIER.FlatAppearance.BorderSize = 0
        Button_MANUAL_SUPERCARRIER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_MANUAL_SUPERCARRIER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_SUPERCARRIER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_MANUAL_SUPERCARRIER.Location = New System.Drawing.Point(79, 266)
        Button_MANUAL_SUPERCARRIER.Name = "Button_MANUAL_SUPERCARRIER"
        Button_MANUAL_SUPERCARRIER.Size = New System.Drawing.Size(16, 16)
        Button_MANUAL_SUPERCARRIER.TabIndex = 1196
        Button_MANUAL_SUPERCARRIER.TabStop = False
        Button_MANUAL_SUPERCARRIER.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_SUPERCARRIER, "Module Manuals")
        Button_MANUAL_SUPERCARRIER.UseVisualStyleBackColor = False
        '
        'Button_SUPERCARRIER
        '
        Button_SUPERCARRIER.BackgroundImage = My.Resources.Resources.MODULE_SUPERCARRIER
        Button_SUPERCARRIER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Button_SUPERCARRIER.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SUPERCARRIER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SUPERCARRIER.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_SUPERCARRIER.ForeColor = System.Drawing.Color.Black
        Button_SUPERCARRIER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SUPERCARRIER.Location = New System.Drawing.Point(4, 4)
        Button_SUPERCARRIER.Name = "Button_SUPERCARRIER"
        Button_SUPERCARRIER.Size = New System.Drawing.Size(190, 282)
        Button_SUPERCARRIER.TabIndex = 1484
        Button_SUPERCARRIER.TabStop = False
        Button_SUPERCARRIER.Tag = "MODULE"
        Button_SUPERCARRIER.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Button_SUPERCARRIER.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SUPERCARRIER, "DCS: Super Carrier Nimitz Class Assests Pack")
        Button_SUPERCARRIER.UseVisualStyleBackColor = True
        '
        'Panel_TEST
        '
        Panel_TEST.Controls.Add(LABEL_CATEGORY_SUPERCARRIER)
        Panel_TEST.Controls.Add(LABEL_TITLE_TEST3)
        Panel_TEST.Controls.Add(MetroSetCheckBox1)
        Panel_TEST.Controls.Add(Button1)
        Panel_TEST.Controls.Add(Button2)
        Panel_TEST.Controls.Add(Button3)
        Panel_TEST.Controls.Add(Button4)
        Panel_TEST.Controls.Add(Button5)
        Panel_TEST.Controls.Add(Button6)
        Panel_TEST.Location = New System.Drawing.Point(606, 3)
        Panel_TEST.Name = "Panel_TEST"
        Panel_TEST.Size = New System.Drawing.Size(195, 286)
        Panel_TEST.TabIndex = 1488
        Panel_TEST.Tag = "TEST"
        Panel_TEST.Visible = False
        '
        'LABEL_CATEGORY_SUPERCARRIER
        '
        LABEL_CATEGORY_SUPERCARRIER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        LABEL_CATEGORY_SUPERCARRIER.Font = New System.Drawing.Font("Segoe UI", 8.5!)
        LABEL_CATEGORY_SUPERCARRIER.Location = New System.Drawing.Point(105, 228)
        LABEL_CATEGORY_SUPERCARRIER.Name = "LABEL_CATEGORY_SUPERCARRIER"
        LABEL_CATEGORY_SUPERCARRIER.Size = New System.Drawing.Size(87, 15)
        LABEL_CATEGORY_SUPERCARRIER.TabIndex = 1488
        LABEL_CATEGORY_SUPERCARRIER.Text = "ASSET PACK"
        LABEL_CATEGORY_SUPERCARRIER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LABEL_TITLE_TEST3
        '
        LABEL_TITLE_TEST3.AutoSize = True
        LABEL_TITLE_TEST3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        LABEL_TITLE_TEST3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LABEL_TITLE_TEST3.Location = New System.Drawing.Point(8, 247)
        LABEL_TITLE_TEST3.Name = "LABEL_TITLE_TEST3"
        LABEL_TITLE_TEST3.Size = New System.Drawing.Size(80, 13)
        LABEL_TITLE_TEST3.TabIndex = 1487
        LABEL_TITLE_TEST3.Text = "SUPER CARRIER"
        LABEL_TITLE_TEST3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroSetCheckBox1
        '
        MetroSetCheckBox1.BackColor = System.Drawing.Color.Transparent
        MetroSetCheckBox1.BackgroundColor = System.Drawing.Color.White
        MetroSetCheckBox1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox1.Checked = False
        MetroSetCheckBox1.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox1.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetCheckBox1.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox1.IsDerivedStyle = True
        MetroSetCheckBox1.Location = New System.Drawing.Point(11, 266)
        MetroSetCheckBox1.Name = "MetroSetCheckBox1"
        MetroSetCheckBox1.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox1.Size = New System.Drawing.Size(17, 16)
        MetroSetCheckBox1.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox1.StyleManager = StyleManager1
        MetroSetCheckBox1.TabIndex = 1185
        MetroSetCheckBox1.TabStop = False
        MetroSetCheckBox1.ThemeAuthor = "Narwin"
        MetroSetCheckBox1.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox1, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button1
        '
        Button1.BackColor = System.Drawing.Color.White
        Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Button1.FlatAppearance.BorderSize = 0
        Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button1.Location = New System.Drawing.Point(34, 266)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(16, 16)
        Button1.TabIndex = 1194
        Button1.TabStop = False
        Button1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button1, "Install Module")
        Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Button2.BackColor = System.Drawing.Color.White
        Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Button2.FlatAppearance.BorderSize = 0
        Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button2.Location = New System.Drawing.Point(124, 266)
        Button2.Name = "Button2"
        Button2.Size = New System.Drawing.Size(16, 16)
        Button2.TabIndex = 1321
        Button2.TabStop = False
        Button2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button2, "Module Steam Shop Page")
        Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Button3.BackColor = System.Drawing.Color.White
        Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Button3.FlatAppearance.BorderSize = 0
        Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button3.Location = New System.Drawing.Point(56, 266)
        Button3.Name = "Button3"
        Button3.Size = New System.Drawing.Size(16, 16)
        Button3.TabIndex = 1195
        Button3.TabStop = False
        Button3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button3, "Uninstall Module")
        Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Button4.BackColor = System.Drawing.Color.White
        Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Button4.FlatAppearance.BorderSize = 0
        Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button4.Location = New System.Drawing.Point(102, 266)
        Button4.Name = "Button4"
        Button4.Size = New System.Drawing.Size(16, 16)
        Button4.TabIndex = 1197
        Button4.TabStop = False
        Button4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button4, "Module ED E-Shop Page")
        Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Button5.BackColor = System.Drawing.Color.White
        Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Button5.FlatAppearance.BorderSize = 0
        Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button5.Location = New System.Drawing.Point(79, 266)
        Button5.Name = "Button5"
        Button5.Size = New System.Drawing.Size(16, 16)
        Button5.TabIndex = 1196
        Button5.TabStop = False
        Button5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button5, "Module Manuals")
        Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Button6.BackgroundImage = My.Resources.Resources.MODULE_SUPERCARRIER_TEST
        Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button6.ForeColor = System.Drawing.Color.Black
        Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button6.Location = New System.Drawing.Point(4, 4)
        Button6.Name = "Button6"
        Button6.Size = New System.Drawing.Size(190, 282)
    End Sub


End Class
