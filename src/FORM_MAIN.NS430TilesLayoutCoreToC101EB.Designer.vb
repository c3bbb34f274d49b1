Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart35()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        '
        'FLOW_PANEL_GPS
        '
        Me.FLOW_PANEL_GPS.Controls.Add(Me.MODULES_PANEL_TECHNOLOGY_GPS_CHRISTENEAGLEII)
        Me.FLOW_PANEL_GPS.Controls.Add(Me.MODULES_PANEL_TECHNOLOGY_GPS_L39C)
        Me.FLOW_PANEL_GPS.Controls.Add(Me.MODULES_PANEL_TECHNOLOGY_GPS_MI8MTV2)
        Me.FLOW_PANEL_GPS.Controls.Add(Me.MODULES_PANEL_TECHNOLOGY_GPS_SA342)
        Me.FLOW_PANEL_GPS.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_GPS.Name = "FLOW_PANEL_GPS"
        Me.FLOW_PANEL_GPS.Size = New System.Drawing.Size(1213, 585)
        Me.FLOW_PANEL_GPS.TabIndex = 1493
        '
        'MODULES_PANEL_TECHNOLOGY_GPS_CORE
        '
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_CORE_LABEL_TITLE)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.Location = New System.Drawing.Point(3, 3)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.Name = "MODULES_PANEL_TECHNOLOGY_GPS_CORE"
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.TabIndex = 1487
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.Tag = "DCS, Eagle Dynamics"
        '
        'MODULES_TECHNOLOGY_NS430_CORE_LABEL_TITLE
        '
        Me.MODULES_TECHNOLOGY_NS430_CORE_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_CORE_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_CORE_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_CORE_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_TECHNOLOGY_NS430_CORE_LABEL_TITLE.Name = "MODULES_TECHNOLOGY_NS430_CORE_LABEL_TITLE"
        Me.MODULES_TECHNOLOGY_NS430_CORE_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_TECHNOLOGY_NS430_CORE_LABEL_TITLE.TabIndex = 1695
        Me.MODULES_TECHNOLOGY_NS430_CORE_LABEL_TITLE.Text = "NS430 NAVIGATION / CORE"
        Me.MODULES_TECHNOLOGY_NS430_CORE_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL
        '
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.Name = "MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL"
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.TabIndex = 1240
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL, "Install Module")
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL
        '
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.Name = "MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL"
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.TabIndex = 1241
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS
        '
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.Name = "MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS"
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.TabIndex = 1242
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP
        '
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.Name = "MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP"
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.TabIndex = 1243
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX
        '
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.Checked = False
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.Name = "MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX"
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.TabIndex = 1229
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM
        '
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.Name = "MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM"
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.TabIndex = 1322
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN
        '
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_TECH_NS430_CORE
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.Name = "MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN"
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.TabIndex = 1481
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN, "DCS: NS-430 GPS Core Module")
        Me.MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_TECHNOLOGY_GPS_C101CC
        '
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101CC_LABEL_TITLE)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.Location = New System.Drawing.Point(204, 3)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.Name = "MODULES_PANEL_TECHNOLOGY_GPS_C101CC"
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.TabIndex = 1489
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.Tag = "DCS, Aerges"
        '
        'MODULES_TECHNOLOGY_NS430_C101CC_LABEL_TITLE
        '
        Me.MODULES_TECHNOLOGY_NS430_C101CC_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101CC_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101CC_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101CC_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_LABEL_TITLE.Name = "MODULES_TECHNOLOGY_NS430_C101CC_LABEL_TITLE"
        Me.MODULES_TECHNOLOGY_NS430_C101CC_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_LABEL_TITLE.TabIndex = 1695
        Me.MODULES_TECHNOLOGY_NS430_C101CC_LABEL_TITLE.Text = "NS430 NAVIGATION / C-101CC"
        Me.MODULES_TECHNOLOGY_NS430_C101CC_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX
        '
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.Checked = False
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.Name = "MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX"
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.TabIndex = 1236
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL
        '
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.Name = "MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL"
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.TabIndex = 1248
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL, "Install Module")
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL
        '
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.Name = "MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL"
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.TabIndex = 1249
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS
        '
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.Name = "MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS"
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.TabIndex = 1250
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP
        '
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.Name = "MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP"
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.TabIndex = 1251
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM
        '
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.Name = "MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM"
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.TabIndex = 1324
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN
        '
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_TECH_NS430_C101
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.Name = "MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN"
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.TabIndex = 1483
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN, "DCS: NS-430 GPS Module For DCS: C-101CC")
        Me.MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_TECHNOLOGY_GPS_C101EB
        '
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101EB_LABEL_TITLE)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.Location = New System.Drawing.Point(405, 3)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.Name = "MODULES_PANEL_TECHNOLOGY_GPS_C101EB"
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.TabIndex = 1490
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.Tag = "DCS, Aerges"
        '
        'MODULES_TECHNOLOGY_NS430_C101EB_LABEL_TITLE
        '
        Me.MODULES_TECHNOLOGY_NS430_C101EB_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101EB_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101EB_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101EB_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_LABEL_TITLE.Name = "MODULES_TECHNOLOGY_NS430_C101EB_LABEL_TITLE"
        Me.MODULES_TECHNOLOGY_NS430_C101EB_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_LABEL_TITLE.TabIndex = 1695
        Me.MODULES_TECHNOLOGY_NS430_C101EB_LABEL_TITLE.Text = "NS430 NAVIGATION / C-101EB"
        Me.MODULES_TECHNOLOGY_NS430_C101EB_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX
        '
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.Checked = False
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.Name = "MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX"
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.TabIndex = 1237
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL
        '
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.Name = "MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL"
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.TabIndex = 1252
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL, "Install Module")
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL
        '
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.Name = "MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL"
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.TabIndex = 1253
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS
        '
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.Name = "MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS"
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.TabIndex = 1254
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP
        '
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.Name = "MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP"
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.TabIndex = 1255
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM
        '
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.Name = "MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM"
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.TabIndex = 1325
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN
        '
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_TECH_NS430_C101
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.Name = "MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN"
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.TabIndex = 1484
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.TabStop = False
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN, "DCS: NS-430 GPS Module For DCS: C-101EB")
        Me.MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_TECHNOLOGY_GPS_CHRISTENEAGLEII
        '
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CHRISTENEAGLEII.Controls.Add(Me.MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_LABEL_TITLE)
    End Sub

End Class
