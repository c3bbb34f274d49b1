Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTA: Los siguientes procedimientos son necesarios para el Diseñador de Windows Forms
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart36()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Button_UNINSTALL_CPN_UH1H_TLS.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_UH1H_TLS.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_UH1H_TLS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_UH1H_TLS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_UH1H_TLS.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_UH1H_TLS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_UH1H_TLS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_UH1H_TLS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_UH1H_TLS.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_UH1H_TLS.Name = "Button_UNINSTALL_CPN_UH1H_TLS"
        Me.Button_UNINSTALL_CPN_UH1H_TLS.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_UH1H_TLS.TabIndex = 1583
        Me.Button_UNINSTALL_CPN_UH1H_TLS.TabStop = False
        Me.Button_UNINSTALL_CPN_UH1H_TLS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_UH1H_TLS, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_UH1H_TLS.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_UH1H_TLS
        '
        Me.Button_MANUAL_CPN_UH1H_TLS.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_UH1H_TLS.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_UH1H_TLS.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_UH1H_TLS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_UH1H_TLS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_UH1H_TLS.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_UH1H_TLS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_UH1H_TLS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_UH1H_TLS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_UH1H_TLS.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_UH1H_TLS.Name = "Button_MANUAL_CPN_UH1H_TLS"
        Me.Button_MANUAL_CPN_UH1H_TLS.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_UH1H_TLS.TabIndex = 1584
        Me.Button_MANUAL_CPN_UH1H_TLS.TabStop = False
        Me.Button_MANUAL_CPN_UH1H_TLS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_UH1H_TLS, "Module Manuals")
        Me.Button_MANUAL_CPN_UH1H_TLS.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_UH1H_TLS
        '
        Me.Button_SHOP_CPN_UH1H_TLS.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_UH1H_TLS.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_UH1H_TLS.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_UH1H_TLS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_UH1H_TLS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_UH1H_TLS.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_UH1H_TLS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_UH1H_TLS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_UH1H_TLS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_UH1H_TLS.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_UH1H_TLS.Name = "Button_SHOP_CPN_UH1H_TLS"
        Me.Button_SHOP_CPN_UH1H_TLS.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_UH1H_TLS.TabIndex = 1585
        Me.Button_SHOP_CPN_UH1H_TLS.TabStop = False
        Me.Button_SHOP_CPN_UH1H_TLS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_UH1H_TLS, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_UH1H_TLS.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_UH1H_TLS
        '
        Me.MetroSetCheckBox_CPN_UH1H_TLS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_UH1H_TLS.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_UH1H_TLS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_UH1H_TLS.Checked = False
        Me.MetroSetCheckBox_CPN_UH1H_TLS.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_UH1H_TLS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_UH1H_TLS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_UH1H_TLS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_UH1H_TLS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_UH1H_TLS.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_UH1H_TLS.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_UH1H_TLS.Name = "MetroSetCheckBox_CPN_UH1H_TLS"
        Me.MetroSetCheckBox_CPN_UH1H_TLS.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_UH1H_TLS.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_UH1H_TLS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_UH1H_TLS.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_UH1H_TLS.TabIndex = 1581
        Me.MetroSetCheckBox_CPN_UH1H_TLS.TabStop = False
        Me.MetroSetCheckBox_CPN_UH1H_TLS.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_UH1H_TLS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_UH1H_TLS, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_CPN_UH1H_TLS
        '
        Me.Button_STEAM_CPN_UH1H_TLS.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_CPN_UH1H_TLS.BackgroundImage = CType(resources.GetObject("Button_STEAM_CPN_UH1H_TLS.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_CPN_UH1H_TLS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_CPN_UH1H_TLS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_CPN_UH1H_TLS.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_CPN_UH1H_TLS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_CPN_UH1H_TLS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_CPN_UH1H_TLS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_CPN_UH1H_TLS.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_CPN_UH1H_TLS.Name = "Button_STEAM_CPN_UH1H_TLS"
        Me.Button_STEAM_CPN_UH1H_TLS.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_CPN_UH1H_TLS.TabIndex = 1660
        Me.Button_STEAM_CPN_UH1H_TLS.TabStop = False
        Me.Button_STEAM_CPN_UH1H_TLS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_CPN_UH1H_TLS, "Module Steam Shop Page")
        Me.Button_STEAM_CPN_UH1H_TLS.UseVisualStyleBackColor = False
        '
        'Button_CPN_UH1H_TLS
        '
        Me.Button_CPN_UH1H_TLS.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_UH1H_TLS.BackgroundImage = My.Resources.Resources.MODULE_CPN_UH1H_TLS
        Me.Button_CPN_UH1H_TLS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_UH1H_TLS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_UH1H_TLS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_UH1H_TLS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_UH1H_TLS.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_UH1H_TLS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_UH1H_TLS.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_UH1H_TLS.Name = "Button_CPN_UH1H_TLS"
        Me.Button_CPN_UH1H_TLS.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_UH1H_TLS.TabIndex = 1703
        Me.Button_CPN_UH1H_TLS.TabStop = False
        Me.Button_CPN_UH1H_TLS.Tag = "MODULE"
        Me.Button_CPN_UH1H_TLS.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_UH1H_TLS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_UH1H_TLS, "DCS: The Last Show (UH-1H) Campaign")
        Me.Button_CPN_UH1H_TLS.UseVisualStyleBackColor = False
        '
        'TAB_CONTROL_MODULE_THEATERS
        '
        Me.TAB_CONTROL_MODULE_THEATERS.AutoScroll = True
        Me.TAB_CONTROL_MODULE_THEATERS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_THEATERS.Controls.Add(Me.FLOW_PANEL_THEATERS)
        Me.TAB_CONTROL_MODULE_THEATERS.Font = Nothing
        Me.TAB_CONTROL_MODULE_THEATERS.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_THEATERS.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_THEATERS.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_THEATERS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_THEATERS.Name = "TAB_CONTROL_MODULE_THEATERS"
        Me.TAB_CONTROL_MODULE_THEATERS.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_THEATERS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_THEATERS.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MODULE_THEATERS.TabIndex = 3
        Me.TAB_CONTROL_MODULE_THEATERS.Text = "Theaters"
        Me.TAB_CONTROL_MODULE_THEATERS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_THEATERS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_THEATERS.ToolTipText = Nothing
        '
        'FLOW_PANEL_THEATERS
        '
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.Panel_TRN_CAUCASUS)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.Panel_TRN_NTTR)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.Panel_TRN_NORMANDY1)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.Panel_TRN_PERSIANGULF)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.Panel_TRN_CHANNEL)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.Panel_TRN_SYRIA)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.Panel_TRN_MARIANAS_MDN)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.Panel_TRN_FALKLANDS)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.Panel_TRN_SINAI)
        Me.FLOW_PANEL_THEATERS.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_THEATERS.Name = "FLOW_PANEL_THEATERS"
        Me.FLOW_PANEL_THEATERS.Size = New System.Drawing.Size(1209, 586)
        Me.FLOW_PANEL_THEATERS.TabIndex = 1494
        '
        'Panel_TRN_CAUCASUS
        '
        Me.Panel_TRN_CAUCASUS.Controls.Add(Me.Button_INSTALL_CAUCASUS)
        Me.Panel_TRN_CAUCASUS.Controls.Add(Me.Button_UNINSTALL_CAUCASUS)
        Me.Panel_TRN_CAUCASUS.Controls.Add(Me.Button_MANUAL_CAUCASUS)
        Me.Panel_TRN_CAUCASUS.Controls.Add(Me.Button_SHOP_CAUCASUS)
        Me.Panel_TRN_CAUCASUS.Controls.Add(Me.MetroSetCheckBox_CAUCASUS)
        Me.Panel_TRN_CAUCASUS.Controls.Add(Me.Button_STEAM_CAUCASUS)
        Me.Panel_TRN_CAUCASUS.Controls.Add(Me.Button_CAUCASUS)
        Me.Panel_TRN_CAUCASUS.Location = New System.Drawing.Point(3, 3)
        Me.Panel_TRN_CAUCASUS.Name = "Panel_TRN_CAUCASUS"
        Me.Panel_TRN_CAUCASUS.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRN_CAUCASUS.TabIndex = 1491
        Me.Panel_TRN_CAUCASUS.Tag = "DCS, Eagle Dynamics, Digital, MAC"
        '
        'Button_INSTALL_CAUCASUS
        '
        Me.Button_INSTALL_CAUCASUS.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CAUCASUS.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CAUCASUS.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CAUCASUS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CAUCASUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CAUCASUS.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CAUCASUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CAUCASUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CAUCASUS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CAUCASUS.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CAUCASUS.Name = "Button_INSTALL_CAUCASUS"
        Me.Button_INSTALL_CAUCASUS.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CAUCASUS.TabIndex = 1279
        Me.Button_INSTALL_CAUCASUS.TabStop = False
        Me.Button_INSTALL_CAUCASUS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CAUCASUS, "Install Module")
        Me.Button_INSTALL_CAUCASUS.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CAUCASUS
        '
        Me.Button_UNINSTALL_CAUCASUS.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CAUCASUS.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CAUCASUS.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CAUCASUS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CAUCASUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CAUCASUS.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CAUCASUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CAUCASUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CAUCASUS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CAUCASUS.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CAUCASUS.Name = "Button_UNINSTALL_CAUCASUS"
        Me.Button_UNINSTALL_CAUCASUS.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CAUCASUS.TabIndex = 1280
        Me.Button_UNINSTALL_CAUCASUS.TabStop = False
        Me.Button_UNINSTALL_CAUCASUS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CAUCASUS, "Uninstall Module")
        Me.Button_UNINSTALL_CAUCASUS.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CAUCASUS
        '
        Me.Button_MANUAL_CAUCASUS.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CAUCASUS.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CAUCASUS.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CAUCASUS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CAUCASUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CAUCASUS.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CAUCASUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CAUCASUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CAUCASUS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CAUCASUS.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CAUCASUS.Name = "Button_MANUAL_CAUCASUS"
        Me.Button_MANUAL_CAUCASUS.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CAUCASUS.TabIndex = 1281
        Me.Button_MANUAL_CAUCASUS.TabStop = False
        Me.Button_MANUAL_CAUCASUS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CAUCASUS, "Module Manuals")
        Me.Button_MANUAL_CAUCASUS.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CAUCASUS
        '
        Me.Button_SHOP_CAUCASUS.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CAUCASUS.BackgroundImage = CType(resources.GetObject("Button_SHOP_CAUCASUS.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CAUCASUS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CAUCASUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CAUCASUS.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CAUCASUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CAUCASUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CAUCASUS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CAUCASUS.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CAUCASUS.Name = "Button_SHOP_CAUCASUS"
        Me.Button_SHOP_CAUCASUS.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CAUCASUS.TabIndex = 1282
        Me.Button_SHOP_CAUCASUS.TabStop = False
        Me.Button_SHOP_CAUCASUS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CAUCASUS, "Module ED E-Shop Page")
        Me.Button_SHOP_CAUCASUS.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CAUCASUS
        '
        Me.MetroSetCheckBox_CAUCASUS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CAUCASUS.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CAUCASUS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CAUCASUS.Checked = False
        Me.MetroSetCheckBox_CAUCASUS.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CAUCASUS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CAUCASUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CAUCASUS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CAUCASUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CAUCASUS.IsDerivedStyle = True
        Me.MetroSetCheckBox_CAUCASUS.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CAUCASUS.Name = "MetroSetCheckBox_CAUCASUS"
        Me.MetroSetCheckBox_CAUCASUS.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CAUCASUS.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CAUCASUS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CAUCASUS.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CAUCASUS.TabIndex = 1268
        Me.MetroSetCheckBox_CAUCASUS.TabStop = False
        Me.MetroSetCheckBox_CAUCASUS.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CAUCASUS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CAUCASUS, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_CAUCASUS
        '
        Me.Button_STEAM_CAUCASUS.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_CAUCASUS.BackgroundImage = CType(resources.GetObject("Button_STEAM_CAUCASUS.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_CAUCASUS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_CAUCASUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_CAUCASUS.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_CAUCASUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_CAUCASUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_CAUCASUS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_CAUCASUS.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_CAUCASUS.Name = "Button_STEAM_CAUCASUS"
        Me.Button_STEAM_CAUCASUS.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_CAUCASUS.TabIndex = 1315
        Me.Button_STEAM_CAUCASUS.TabStop = False
        Me.Button_STEAM_CAUCASUS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_CAUCASUS, "Module Steam Shop Page")
        Me.Button_STEAM_CAUCASUS.UseVisualStyleBackColor = False
        '
        'Button_CAUCASUS
        '
        Me.Button_CAUCASUS.BackgroundImage = My.Resources.Resources.MODULE_CAUCASUS
        Me.Button_CAUCASUS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CAUCASUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CAUCASUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CAUCASUS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CAUCASUS.ForeColor = System.Drawing.Color.Black
        Me.Button_CAUCASUS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CAUCASUS.Location = New System.Drawing.Point(4, 4)
        Me.Button_CAUCASUS.Name = "Button_CAUCASUS"
        Me.Button_CAUCASUS.Size = New System.Drawing.Size(190, 282)
        Me.Button_CAUCASUS.TabIndex = 1490
        Me.Button_CAUCASUS.TabStop = False
        Me.Button_CAUCASUS.Tag = "MODULE"
        Me.Button_CAUCASUS.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CAUCASUS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CAUCASUS, "DCS: Caucasus Theater")
        Me.Button_CAUCASUS.UseVisualStyleBackColor = True
        '
        'Panel_TRN_NTTR
        '
        Me.Panel_TRN_NTTR.Controls.Add(Me.MetroSetCheckBox_NTTR)
        Me.Panel_TRN_NTTR.Controls.Add(Me.Button_INSTALL_NTTR)
        Me.Panel_TRN_NTTR.Controls.Add(Me.Button_UNINSTALL_NTTR)
        Me.Panel_TRN_NTTR.Controls.Add(Me.Button_MANUAL_NTTR)
        Me.Panel_TRN_NTTR.Controls.Add(Me.Button_SHOP_NTTR)
        Me.Panel_TRN_NTTR.Controls.Add(Me.Button_STEAM_NTTR)
        Me.Panel_TRN_NTTR.Controls.Add(Me.Button_NEVADA)
        Me.Panel_TRN_NTTR.Location = New System.Drawing.Point(204, 3)
        Me.Panel_TRN_NTTR.Name = "Panel_TRN_NTTR"
        Me.Panel_TRN_NTTR.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRN_NTTR.TabIndex = 1492
        Me.Panel_TRN_NTTR.Tag = "DCS, Eagle Dynamics, Digital, MAC"
        '
        'MetroSetCheckBox_NTTR
        '
        Me.MetroSetCheckBox_NTTR.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_NTTR.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_NTTR.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_NTTR.Checked = False
        Me.MetroSetCheckBox_NTTR.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_NTTR.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_NTTR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_NTTR.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_NTTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_NTTR.IsDerivedStyle = True
        Me.MetroSetCheckBox_NTTR.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_NTTR.Name = "MetroSetCheckBox_NTTR"
        Me.MetroSetCheckBox_NTTR.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_NTTR.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_NTTR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_NTTR.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_NTTR.TabIndex = 1274
        Me.MetroSetCheckBox_NTTR.TabStop = False
        Me.MetroSetCheckBox_NTTR.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_NTTR.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_NTTR, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_NTTR
        '
        Me.Button_INSTALL_NTTR.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_NTTR.BackgroundImage = CType(resources.GetObject("Button_INSTALL_NTTR.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_NTTR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_NTTR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_NTTR.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_NTTR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_NTTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_NTTR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_NTTR.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_NTTR.Name = "Button_INSTALL_NTTR"
        Me.Button_INSTALL_NTTR.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_NTTR.TabIndex = 1283
        Me.Button_INSTALL_NTTR.TabStop = False
        Me.Button_INSTALL_NTTR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_NTTR, "Install Module")
        Me.Button_INSTALL_NTTR.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_NTTR
        '
        Me.Button_UNINSTALL_NTTR.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_NTTR.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_NTTR.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_NTTR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_NTTR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_NTTR.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_NTTR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_NTTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_NTTR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_NTTR.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_NTTR.Name = "Button_UNINSTALL_NTTR"
        Me.Button_UNINSTALL_NTTR.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_NTTR.TabIndex = 1284
        Me.Button_UNINSTALL_NTTR.TabStop = False
        Me.Button_UNINSTALL_NTTR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_NTTR, "Uninstall Module")
        Me.Button_UNINSTALL_NTTR.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_NTTR
        '
        Me.Button_MANUAL_NTTR.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_NTTR.BackgroundImage = CType(resources.GetObject("Button_MANUAL_NTTR.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_NTTR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_NTTR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_NTTR.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_NTTR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_NTTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_NTTR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_NTTR.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_NTTR.Name = "Button_MANUAL_NTTR"
        Me.Button_MANUAL_NTTR.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_NTTR.TabIndex = 1285
        Me.Button_MANUAL_NTTR.TabStop = False
        Me.Button_MANUAL_NTTR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_NTTR, "Module Manuals")
        Me.Button_MANUAL_NTTR.UseVisualStyleBackColor = False
        '
        'Button_SHOP_NTTR
        '
        Me.Button_SHOP_NTTR.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_NTTR.BackgroundImage = CType(resources.GetObject("Button_SHOP_NTTR.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_NTTR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_NTTR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_NTTR.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_NTTR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_NTTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_NTTR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_NTTR.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_NTTR.Name = "Button_SHOP_NTTR"
        Me.Button_SHOP_NTTR.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_NTTR.TabIndex = 1286
        Me.Button_SHOP_NTTR.TabStop = False
        Me.Button_SHOP_NTTR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_NTTR, "Module ED E-Shop Page")
        Me.Button_SHOP_NTTR.UseVisualStyleBackColor = False
        '
        'Button_STEAM_NTTR
        '
        Me.Button_STEAM_NTTR.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_NTTR.BackgroundImage = CType(resources.GetObject("Button_STEAM_NTTR.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_NTTR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_NTTR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_NTTR.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_NTTR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_NTTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_NTTR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_NTTR.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_NTTR.Name = "Button_STEAM_NTTR"
        Me.Button_STEAM_NTTR.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_NTTR.TabIndex = 1316
        Me.Button_STEAM_NTTR.TabStop = False
        Me.Button_STEAM_NTTR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_NTTR, "Module Steam Shop Page")
        Me.Button_STEAM_NTTR.UseVisualStyleBackColor = False
        '
        'Button_NEVADA
        '
        Me.Button_NEVADA.BackgroundImage = My.Resources.Resources.MODULE_NEVADA
        Me.Button_NEVADA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_NEVADA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_NEVADA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_NEVADA.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_NEVADA.ForeColor = System.Drawing.Color.Black
        Me.Button_NEVADA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_NEVADA.Location = New System.Drawing.Point(4, 4)
        Me.Button_NEVADA.Name = "Button_NEVADA"
        Me.Button_NEVADA.Size = New System.Drawing.Size(190, 282)
        Me.Button_NEVADA.TabIndex = 1489
        Me.Button_NEVADA.TabStop = False
        Me.Button_NEVADA.Tag = "MODULE"
        Me.Button_NEVADA.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_NEVADA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_NEVADA, "DCS: Nevada / NTTR Theater")
        Me.Button_NEVADA.UseVisualStyleBackColor = True
        '
        'Panel_TRN_NORMANDY1
        '
        Me.Panel_TRN_NORMANDY1.Controls.Add(Me.MetroSetCheckBox_NORMANDY)
        Me.Panel_TRN_NORMANDY1.Controls.Add(Me.Button_INSTALL_NORMANDY)
        Me.Panel_TRN_NORMANDY1.Controls.Add(Me.Button_UNINSTALL_NORMANDY)
        Me.Panel_TRN_NORMANDY1.Controls.Add(Me.Button_MANUAL_NORMANDY)
        Me.Panel_TRN_NORMANDY1.Controls.Add(Me.Button_SHOP_NORMANDY)
        Me.Panel_TRN_NORMANDY1.Controls.Add(Me.Button_STEAM_NORMANDY2)
        Me.Panel_TRN_NORMANDY1.Controls.Add(Me.Button_STEAM_NORMANDY)
        Me.Panel_TRN_NORMANDY1.Controls.Add(Me.Button_NORMANDY)
        Me.Panel_TRN_NORMANDY1.Location = New System.Drawing.Point(405, 3)
        Me.Panel_TRN_NORMANDY1.Name = "Panel_TRN_NORMANDY1"
        Me.Panel_TRN_NORMANDY1.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRN_NORMANDY1.TabIndex = 1493
        Me.Panel_TRN_NORMANDY1.Tag = "DCS, URGA, WW2"
        '
        'MetroSetCheckBox_NORMANDY
        '
        Me.MetroSetCheckBox_NORMANDY.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_NORMANDY.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_NORMANDY.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_NORMANDY.Checked = False
        Me.MetroSetCheckBox_NORMANDY.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_NORMANDY.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_NORMANDY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_NORMANDY.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_NORMANDY.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_NORMANDY.IsDerivedStyle = True
        Me.MetroSetCheckBox_NORMANDY.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_NORMANDY.Name = "MetroSetCheckBox_NORMANDY"
        Me.MetroSetCheckBox_NORMANDY.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_NORMANDY.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_NORMANDY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_NORMANDY.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_NORMANDY.TabIndex = 1275
        Me.MetroSetCheckBox_NORMANDY.TabStop = False
        Me.MetroSetCheckBox_NORMANDY.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_NORMANDY.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_NORMANDY, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_NORMANDY
        '
        Me.Button_INSTALL_NORMANDY.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_NORMANDY.BackgroundImage = CType(resources.GetObject("Button_INSTALL_NORMANDY.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_NORMANDY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_NORMANDY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_NORMANDY.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_NORMANDY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_NORMANDY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_NORMANDY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_NORMANDY.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_NORMANDY.Name = "Button_INSTALL_NORMANDY"
        Me.Button_INSTALL_NORMANDY.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_NORMANDY.TabIndex = 1287
        Me.Button_INSTALL_NORMANDY.TabStop = False
        Me.Button_INSTALL_NORMANDY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_NORMANDY, "Install Module")
        Me.Button_INSTALL_NORMANDY.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_NORMANDY
        '
        Me.Button_UNINSTALL_NORMANDY.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_NORMANDY.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_NORMANDY.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_NORMANDY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_NORMANDY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_NORMANDY.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_NORMANDY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_NORMANDY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_NORMANDY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_NORMANDY.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_NORMANDY.Name = "Button_UNINSTALL_NORMANDY"
        Me.Button_UNINSTALL_NORMANDY.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_NORMANDY.TabIndex = 1288
        Me.Button_UNINSTALL_NORMANDY.TabStop = False
        Me.Button_UNINSTALL_NORMANDY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_NORMANDY, "Uninstall Module")
        Me.Button_UNINSTALL_NORMANDY.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_NORMANDY
        '
        Me.Button_MANUAL_NORMANDY.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_NORMANDY.BackgroundImage = CType(resources.GetObject("Button_MANUAL_NORMANDY.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_NORMANDY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_NORMANDY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_NORMANDY.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_NORMANDY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_NORMANDY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_NORMANDY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_NORMANDY.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_NORMANDY.Name = "Button_MANUAL_NORMANDY"
        Me.Button_MANUAL_NORMANDY.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_NORMANDY.TabIndex = 1289
        Me.Button_MANUAL_NORMANDY.TabStop = False
        Me.Button_MANUAL_NORMANDY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_NORMANDY, "Module Manuals")
        Me.Button_MANUAL_NORMANDY.UseVisualStyleBackColor = False
        '
        'Button_SHOP_NORMANDY
        '
        Me.Button_SHOP_NORMANDY.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_NORMANDY.BackgroundImage = CType(resources.GetObject("Button_SHOP_NORMANDY.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_NORMANDY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_NORMANDY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_NORMANDY.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_NORMANDY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_NORMANDY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_NORMANDY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_NORMANDY.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_NORMANDY.Name = "Button_SHOP_NORMANDY"
        Me.Button_SHOP_NORMANDY.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_NORMANDY.TabIndex = 1290
        Me.Button_SHOP_NORMANDY.TabStop = False
        Me.Button_SHOP_NORMANDY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_NORMANDY, "Module ED E-Shop Page")
        Me.Button_SHOP_NORMANDY.UseVisualStyleBackColor = False
        '
        'Button_STEAM_NORMANDY2
        '
        Me.Button_STEAM_NORMANDY2.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_NORMANDY2.BackgroundImage = CType(resources.GetObject("Button_STEAM_NORMANDY2.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_NORMANDY2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_NORMANDY2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_NORMANDY2.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_NORMANDY2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_NORMANDY2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_NORMANDY2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_NORMANDY2.Location = New System.Drawing.Point(146, 266)
        Me.Button_STEAM_NORMANDY2.Name = "Button_STEAM_NORMANDY2"
        Me.Button_STEAM_NORMANDY2.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_NORMANDY2.TabIndex = 1317
        Me.Button_STEAM_NORMANDY2.TabStop = False
        Me.Button_STEAM_NORMANDY2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_NORMANDY2, "Module Upgrade Steam Shop Page")
        Me.Button_STEAM_NORMANDY2.UseVisualStyleBackColor = False
        '
        'Button_STEAM_NORMANDY
        '
        Me.Button_STEAM_NORMANDY.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_NORMANDY.BackgroundImage = CType(resources.GetObject("Button_STEAM_NORMANDY.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_NORMANDY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_NORMANDY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_NORMANDY.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_NORMANDY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_NORMANDY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_NORMANDY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_NORMANDY.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_NORMANDY.Name = "Button_STEAM_NORMANDY"
        Me.Button_STEAM_NORMANDY.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_NORMANDY.TabIndex = 1317
        Me.Button_STEAM_NORMANDY.TabStop = False
        Me.Button_STEAM_NORMANDY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_NORMANDY, "Module Steam Shop Page")
        Me.Button_STEAM_NORMANDY.UseVisualStyleBackColor = False
        '
        'Button_NORMANDY
        '
        Me.Button_NORMANDY.BackgroundImage = My.Resources.Resources.MODULE_NORMANDY
        Me.Button_NORMANDY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_NORMANDY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_NORMANDY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_NORMANDY.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_NORMANDY.ForeColor = System.Drawing.Color.Black
        Me.Button_NORMANDY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_NORMANDY.Location = New System.Drawing.Point(4, 4)
        Me.Button_NORMANDY.Name = "Button_NORMANDY"
        Me.Button_NORMANDY.Size = New System.Drawing.Size(190, 282)
        Me.Button_NORMANDY.TabIndex = 1488
        Me.Button_NORMANDY.TabStop = False
        Me.Button_NORMANDY.Tag = "MODULE"
        Me.Button_NORMANDY.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_NORMANDY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_NORMANDY, "DCS: Normandy (Historical) Theater")
        Me.Button_NORMANDY.UseVisualStyleBackColor = True
        '
        'Panel_TRN_PERSIANGULF
        '
        Me.Panel_TRN_PERSIANGULF.Controls.Add(Me.MetroSetCheckBox_PERSIANGULF)
        Me.Panel_TRN_PERSIANGULF.Controls.Add(Me.Button_INSTALL_PERSIANGULF)
        Me.Panel_TRN_PERSIANGULF.Controls.Add(Me.Button_UNINSTALL_PERSIANGULF)
        Me.Panel_TRN_PERSIANGULF.Controls.Add(Me.Button_MANUAL_PERSIANGULF)
        Me.Panel_TRN_PERSIANGULF.Controls.Add(Me.Button_SHOP_PERSIANGULF)
        Me.Panel_TRN_PERSIANGULF.Controls.Add(Me.Button_STEAM_PERSIANGULF)
        Me.Panel_TRN_PERSIANGULF.Controls.Add(Me.Button_PERSIANGULF)
        Me.Panel_TRN_PERSIANGULF.Location = New System.Drawing.Point(606, 3)
        Me.Panel_TRN_PERSIANGULF.Name = "Panel_TRN_PERSIANGULF"
        Me.Panel_TRN_PERSIANGULF.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRN_PERSIANGULF.TabIndex = 1495
        Me.Panel_TRN_PERSIANGULF.Tag = "DCS, Eagle Dynamics, Digital, MAC"
        '
        'MetroSetCheckBox_PERSIANGULF
        '
        Me.MetroSetCheckBox_PERSIANGULF.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_PERSIANGULF.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_PERSIANGULF.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_PERSIANGULF.Checked = False
        Me.MetroSetCheckBox_PERSIANGULF.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_PERSIANGULF.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_PERSIANGULF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_PERSIANGULF.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_PERSIANGULF.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_PERSIANGULF.IsDerivedStyle = True
        Me.MetroSetCheckBox_PERSIANGULF.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_PERSIANGULF.Name = "MetroSetCheckBox_PERSIANGULF"
        Me.MetroSetCheckBox_PERSIANGULF.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_PERSIANGULF.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_PERSIANGULF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_PERSIANGULF.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_PERSIANGULF.TabIndex = 1276
        Me.MetroSetCheckBox_PERSIANGULF.TabStop = False
        Me.MetroSetCheckBox_PERSIANGULF.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_PERSIANGULF.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_PERSIANGULF, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_PERSIANGULF
        '
        Me.Button_INSTALL_PERSIANGULF.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_PERSIANGULF.BackgroundImage = CType(resources.GetObject("Button_INSTALL_PERSIANGULF.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_PERSIANGULF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_PERSIANGULF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_PERSIANGULF.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_PERSIANGULF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_PERSIANGULF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_PERSIANGULF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_PERSIANGULF.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_PERSIANGULF.Name = "Button_INSTALL_PERSIANGULF"
        Me.Button_INSTALL_PERSIANGULF.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_PERSIANGULF.TabIndex = 1291
        Me.Button_INSTALL_PERSIANGULF.TabStop = False
        Me.Button_INSTALL_PERSIANGULF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_PERSIANGULF, "Install Module")
        Me.Button_INSTALL_PERSIANGULF.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_PERSIANGULF
        '
        Me.Button_UNINSTALL_PERSIANGULF.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_PERSIANGULF.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_PERSIANGULF.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_PERSIANGULF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_PERSIANGULF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_PERSIANGULF.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_PERSIANGULF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_PERSIANGULF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_PERSIANGULF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_PERSIANGULF.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_PERSIANGULF.Name = "Button_UNINSTALL_PERSIANGULF"
        Me.Button_UNINSTALL_PERSIANGULF.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_PERSIANGULF.TabIndex = 1292
        Me.Button_UNINSTALL_PERSIANGULF.TabStop = False
        Me.Button_UNINSTALL_PERSIANGULF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_PERSIANGULF, "Uninstall Module")
        Me.Button_UNINSTALL_PERSIANGULF.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_PERSIANGULF
        '
        Me.Button_MANUAL_PERSIANGULF.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_PERSIANGULF.BackgroundImage = CType(resources.GetObject("Button_MANUAL_PERSIANGULF.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_PERSIANGULF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_PERSIANGULF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_PERSIANGULF.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_PERSIANGULF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_PERSIANGULF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_PERSIANGULF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_PERSIANGULF.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_PERSIANGULF.Name = "Button_MANUAL_PERSIANGULF"
        Me.Button_MANUAL_PERSIANGULF.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_PERSIANGULF.TabIndex = 1293
        Me.Button_MANUAL_PERSIANGULF.TabStop = False
        Me.Button_MANUAL_PERSIANGULF.TextAlign = System.Drawing.ContentAlignment.TopLeft
    End Sub

End Class
