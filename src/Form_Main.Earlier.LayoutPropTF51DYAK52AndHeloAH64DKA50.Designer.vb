Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Button_SHOP_SPITFIRE.TabIndex = 1249
        Me.Button_SHOP_SPITFIRE.TabStop = False
        Me.Button_SHOP_SPITFIRE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_SPITFIRE, "Module ED E-Shop Page")
        Me.Button_SHOP_SPITFIRE.UseVisualStyleBackColor = False
        '
        'Button_SPITFIRE
        '
        Me.Button_SPITFIRE.BackColor = System.Drawing.SystemColors.Control
        Me.Button_SPITFIRE.BackgroundImage = My.Resources.Resources.MODULE_SPITFIRE
        Me.Button_SPITFIRE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SPITFIRE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SPITFIRE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SPITFIRE.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SPITFIRE.ForeColor = System.Drawing.Color.Black
        Me.Button_SPITFIRE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SPITFIRE.Location = New System.Drawing.Point(4, 4)
        Me.Button_SPITFIRE.Name = "Button_SPITFIRE"
        Me.Button_SPITFIRE.Size = New System.Drawing.Size(190, 282)
        Me.Button_SPITFIRE.TabIndex = 1493
        Me.Button_SPITFIRE.TabStop = False
        Me.Button_SPITFIRE.Tag = "MODULE"
        Me.Button_SPITFIRE.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_SPITFIRE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SPITFIRE, "DCS: Spitfire LF Mk. IX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: Spitfire LFCW Mk. IX")
        Me.Button_SPITFIRE.UseVisualStyleBackColor = False
        '
        'Panel_TF51D
        '
        Me.Panel_TF51D.Controls.Add(Me.MetroSetCheckBox_TF51D)
        Me.Panel_TF51D.Controls.Add(Me.Button_INSTALL_TF51D)
        Me.Panel_TF51D.Controls.Add(Me.Button_STEAM_T51D)
        Me.Panel_TF51D.Controls.Add(Me.Button_UNINSTALL_TF51D)
        Me.Panel_TF51D.Controls.Add(Me.Button_MANUAL_TF51D)
        Me.Panel_TF51D.Controls.Add(Me.Button_SHOP_TF51D)
        Me.Panel_TF51D.Controls.Add(Me.Button_TF51D)
        Me.Panel_TF51D.Location = New System.Drawing.Point(606, 295)
        Me.Panel_TF51D.Name = "Panel_TF51D"
        Me.Panel_TF51D.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TF51D.TabIndex = 1509
        Me.Panel_TF51D.Tag = "DCS, Eagle Dynamics, Trainer, WW2"
        '
        'MetroSetCheckBox_TF51D
        '
        Me.MetroSetCheckBox_TF51D.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_TF51D.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_TF51D.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_TF51D.Checked = False
        Me.MetroSetCheckBox_TF51D.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_TF51D.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_TF51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_TF51D.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_TF51D.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_TF51D.IsDerivedStyle = True
        Me.MetroSetCheckBox_TF51D.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_TF51D.Name = "MetroSetCheckBox_TF51D"
        Me.MetroSetCheckBox_TF51D.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_TF51D.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_TF51D.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_TF51D.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_TF51D.TabIndex = 1236
        Me.MetroSetCheckBox_TF51D.TabStop = False
        Me.MetroSetCheckBox_TF51D.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_TF51D.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_TF51D, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_TF51D
        '
        Me.Button_INSTALL_TF51D.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_TF51D.BackgroundImage = CType(resources.GetObject("Button_INSTALL_TF51D.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_TF51D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_INSTALL_TF51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_TF51D.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_TF51D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_TF51D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_TF51D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_TF51D.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_TF51D.Name = "Button_INSTALL_TF51D"
        Me.Button_INSTALL_TF51D.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_TF51D.TabIndex = 1250
        Me.Button_INSTALL_TF51D.TabStop = False
        Me.Button_INSTALL_TF51D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_TF51D, "Install Module")
        Me.Button_INSTALL_TF51D.UseVisualStyleBackColor = False
        '
        'Button_STEAM_T51D
        '
        Me.Button_STEAM_T51D.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_T51D.BackgroundImage = CType(resources.GetObject("Button_STEAM_T51D.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_T51D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_STEAM_T51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_T51D.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_T51D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_T51D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_T51D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_T51D.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_T51D.Name = "Button_STEAM_T51D"
        Me.Button_STEAM_T51D.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_T51D.TabIndex = 1267
        Me.Button_STEAM_T51D.TabStop = False
        Me.Button_STEAM_T51D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_T51D, "Module Steam Shop Page")
        Me.Button_STEAM_T51D.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_TF51D
        '
        Me.Button_UNINSTALL_TF51D.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_TF51D.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_TF51D.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_TF51D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UNINSTALL_TF51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_TF51D.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_TF51D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_TF51D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_TF51D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_TF51D.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_TF51D.Name = "Button_UNINSTALL_TF51D"
        Me.Button_UNINSTALL_TF51D.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_TF51D.TabIndex = 1251
        Me.Button_UNINSTALL_TF51D.TabStop = False
        Me.Button_UNINSTALL_TF51D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_TF51D, "Uninstall Manuals")
        Me.Button_UNINSTALL_TF51D.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_TF51D
        '
        Me.Button_MANUAL_TF51D.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_TF51D.BackgroundImage = CType(resources.GetObject("Button_MANUAL_TF51D.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_TF51D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MANUAL_TF51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_TF51D.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_TF51D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_TF51D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_TF51D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_TF51D.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_TF51D.Name = "Button_MANUAL_TF51D"
        Me.Button_MANUAL_TF51D.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_TF51D.TabIndex = 1252
        Me.Button_MANUAL_TF51D.TabStop = False
        Me.Button_MANUAL_TF51D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_TF51D, "Module Manuals")
        Me.Button_MANUAL_TF51D.UseVisualStyleBackColor = False
        '
        'Button_SHOP_TF51D
        '
        Me.Button_SHOP_TF51D.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_TF51D.BackgroundImage = CType(resources.GetObject("Button_SHOP_TF51D.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_TF51D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SHOP_TF51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_TF51D.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_TF51D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_TF51D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_TF51D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_TF51D.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_TF51D.Name = "Button_SHOP_TF51D"
        Me.Button_SHOP_TF51D.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_TF51D.TabIndex = 1253
        Me.Button_SHOP_TF51D.TabStop = False
        Me.Button_SHOP_TF51D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_TF51D, "Module ED E-Shop Page")
        Me.Button_SHOP_TF51D.UseVisualStyleBackColor = False
        '
        'Button_TF51D
        '
        Me.Button_TF51D.BackColor = System.Drawing.SystemColors.Control
        Me.Button_TF51D.BackgroundImage = My.Resources.Resources.MODULE_TF51D
        Me.Button_TF51D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_TF51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_TF51D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_TF51D.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_TF51D.ForeColor = System.Drawing.Color.Black
        Me.Button_TF51D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_TF51D.Location = New System.Drawing.Point(4, 4)
        Me.Button_TF51D.Name = "Button_TF51D"
        Me.Button_TF51D.Size = New System.Drawing.Size(190, 282)
        Me.Button_TF51D.TabIndex = 1492
        Me.Button_TF51D.TabStop = False
        Me.Button_TF51D.Tag = "MODULE"
        Me.Button_TF51D.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_TF51D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_TF51D, "DCS: TF-51D-30 Mustang")
        Me.Button_TF51D.UseVisualStyleBackColor = False
        '
        'Panel_YAK52
        '
        Me.Panel_YAK52.Controls.Add(Me.MetroSetCheckBox_YAK52)
        Me.Panel_YAK52.Controls.Add(Me.Button_STEAM_YAK52)
        Me.Panel_YAK52.Controls.Add(Me.Button_INSTALL_YAK52)
        Me.Panel_YAK52.Controls.Add(Me.Button_SHOP_YAK52)
        Me.Panel_YAK52.Controls.Add(Me.Button_UNINSTALL_YAK52)
        Me.Panel_YAK52.Controls.Add(Me.Button_MANUAL_YAK52)
        Me.Panel_YAK52.Controls.Add(Me.Button_YAK52)
        Me.Panel_YAK52.Location = New System.Drawing.Point(807, 295)
        Me.Panel_YAK52.Name = "Panel_YAK52"
        Me.Panel_YAK52.Size = New System.Drawing.Size(195, 286)
        Me.Panel_YAK52.TabIndex = 1509
        Me.Panel_YAK52.Tag = "DCS, Eagle Dynamics, Trainer, PostWar"
        '
        'MetroSetCheckBox_YAK52
        '
        Me.MetroSetCheckBox_YAK52.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_YAK52.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_YAK52.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_YAK52.Checked = False
        Me.MetroSetCheckBox_YAK52.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_YAK52.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_YAK52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_YAK52.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_YAK52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_YAK52.IsDerivedStyle = True
        Me.MetroSetCheckBox_YAK52.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_YAK52.Name = "MetroSetCheckBox_YAK52"
        Me.MetroSetCheckBox_YAK52.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_YAK52.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_YAK52.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_YAK52.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_YAK52.TabIndex = 1237
        Me.MetroSetCheckBox_YAK52.TabStop = False
        Me.MetroSetCheckBox_YAK52.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_YAK52.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_YAK52, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_YAK52
        '
        Me.Button_STEAM_YAK52.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_YAK52.BackgroundImage = CType(resources.GetObject("Button_STEAM_YAK52.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_YAK52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_STEAM_YAK52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_YAK52.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_YAK52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_YAK52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_YAK52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_YAK52.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_YAK52.Name = "Button_STEAM_YAK52"
        Me.Button_STEAM_YAK52.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_YAK52.TabIndex = 1268
        Me.Button_STEAM_YAK52.TabStop = False
        Me.Button_STEAM_YAK52.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_YAK52, "Module Steam Shop Page")
        Me.Button_STEAM_YAK52.UseVisualStyleBackColor = False
        '
        'Button_INSTALL_YAK52
        '
        Me.Button_INSTALL_YAK52.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_YAK52.BackgroundImage = CType(resources.GetObject("Button_INSTALL_YAK52.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_YAK52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_INSTALL_YAK52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_YAK52.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_YAK52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_YAK52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_YAK52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_YAK52.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_YAK52.Name = "Button_INSTALL_YAK52"
        Me.Button_INSTALL_YAK52.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_YAK52.TabIndex = 1254
        Me.Button_INSTALL_YAK52.TabStop = False
        Me.Button_INSTALL_YAK52.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_YAK52, "Install Module")
        Me.Button_INSTALL_YAK52.UseVisualStyleBackColor = False
        '
        'Button_SHOP_YAK52
        '
        Me.Button_SHOP_YAK52.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_YAK52.BackgroundImage = CType(resources.GetObject("Button_SHOP_YAK52.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_YAK52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SHOP_YAK52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_YAK52.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_YAK52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_YAK52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_YAK52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_YAK52.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_YAK52.Name = "Button_SHOP_YAK52"
        Me.Button_SHOP_YAK52.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_YAK52.TabIndex = 1257
        Me.Button_SHOP_YAK52.TabStop = False
        Me.Button_SHOP_YAK52.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_YAK52, "Module ED E-Shop Page")
        Me.Button_SHOP_YAK52.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_YAK52
        '
        Me.Button_UNINSTALL_YAK52.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_YAK52.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_YAK52.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_YAK52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UNINSTALL_YAK52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_YAK52.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_YAK52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_YAK52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_YAK52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_YAK52.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_YAK52.Name = "Button_UNINSTALL_YAK52"
        Me.Button_UNINSTALL_YAK52.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_YAK52.TabIndex = 1255
        Me.Button_UNINSTALL_YAK52.TabStop = False
        Me.Button_UNINSTALL_YAK52.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_YAK52, "Uninstall Manuals")
        Me.Button_UNINSTALL_YAK52.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_YAK52
        '
        Me.Button_MANUAL_YAK52.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_YAK52.BackgroundImage = CType(resources.GetObject("Button_MANUAL_YAK52.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_YAK52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MANUAL_YAK52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_YAK52.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_YAK52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_YAK52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_YAK52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_YAK52.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_YAK52.Name = "Button_MANUAL_YAK52"
        Me.Button_MANUAL_YAK52.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_YAK52.TabIndex = 1256
        Me.Button_MANUAL_YAK52.TabStop = False
        Me.Button_MANUAL_YAK52.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_YAK52, "Module Manuals")
        Me.Button_MANUAL_YAK52.UseVisualStyleBackColor = False
        '
        'Button_YAK52
        '
        Me.Button_YAK52.BackColor = System.Drawing.SystemColors.Control
        Me.Button_YAK52.BackgroundImage = My.Resources.Resources.MODULE_YAK52
        Me.Button_YAK52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_YAK52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_YAK52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_YAK52.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_YAK52.ForeColor = System.Drawing.Color.Black
        Me.Button_YAK52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_YAK52.Location = New System.Drawing.Point(4, 4)
        Me.Button_YAK52.Name = "Button_YAK52"
        Me.Button_YAK52.Size = New System.Drawing.Size(190, 282)
        Me.Button_YAK52.TabIndex = 1491
        Me.Button_YAK52.TabStop = False
        Me.Button_YAK52.Tag = "MODULE"
        Me.Button_YAK52.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_YAK52.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_YAK52, "DCS: Yak-52 1979")
        Me.Button_YAK52.UseVisualStyleBackColor = False
        '
        'TAB_CONTROL_MODULE_HELICOPTERS
        '
        Me.TAB_CONTROL_MODULE_HELICOPTERS.AutoScroll = True
        Me.TAB_CONTROL_MODULE_HELICOPTERS.AutoScrollMinSize = New System.Drawing.Size(1150, 575)
        Me.TAB_CONTROL_MODULE_HELICOPTERS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Controls.Add(Me.FLOW_PANEL_ROTARY)
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Font = Nothing
        Me.TAB_CONTROL_MODULE_HELICOPTERS.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_HELICOPTERS.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_HELICOPTERS.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Name = "TAB_CONTROL_MODULE_HELICOPTERS"
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_HELICOPTERS.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MODULE_HELICOPTERS.TabIndex = 2
        Me.TAB_CONTROL_MODULE_HELICOPTERS.Text = "Rotary Wing Aircraft"
        Me.TAB_CONTROL_MODULE_HELICOPTERS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_HELICOPTERS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_HELICOPTERS.ToolTipText = Nothing
        '
        'FLOW_PANEL_ROTARY
        '
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.Panel_AH64D)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.Panel_KA50v2)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.Panel_KA50v3)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.Panel_MI24P)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.Panel_MI8MTV2)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.Panel_SA342)
        Me.FLOW_PANEL_ROTARY.Controls.Add(Me.Panel_UH1H)
        Me.FLOW_PANEL_ROTARY.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_ROTARY.Name = "FLOW_PANEL_ROTARY"
        Me.FLOW_PANEL_ROTARY.Size = New System.Drawing.Size(1209, 586)
        Me.FLOW_PANEL_ROTARY.TabIndex = 1494
        '
        'Panel_AH64D
        '
        Me.Panel_AH64D.Controls.Add(Me.Button_INSTALL_AH64D)
        Me.Panel_AH64D.Controls.Add(Me.Button_UNINSTALL_AH64D)
        Me.Panel_AH64D.Controls.Add(Me.Button_MANUAL_AH64D)
        Me.Panel_AH64D.Controls.Add(Me.Button_SHOP_AH64D)
        Me.Panel_AH64D.Controls.Add(Me.MetroSetCheckBox_AH64D)
        Me.Panel_AH64D.Controls.Add(Me.Button_STEAM_AH64D)
        Me.Panel_AH64D.Controls.Add(Me.Button_AH64D)
        Me.Panel_AH64D.Location = New System.Drawing.Point(3, 3)
        Me.Panel_AH64D.Name = "Panel_AH64D"
        Me.Panel_AH64D.Size = New System.Drawing.Size(195, 286)
        Me.Panel_AH64D.TabIndex = 1492
        Me.Panel_AH64D.Tag = "DCS, Eagle Dynamics, Attack, Digital"
        '
        'Button_INSTALL_AH64D
        '
        Me.Button_INSTALL_AH64D.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_AH64D.BackgroundImage = CType(resources.GetObject("Button_INSTALL_AH64D.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_AH64D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_AH64D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_AH64D.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_AH64D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_AH64D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_AH64D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_AH64D.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_AH64D.Name = "Button_INSTALL_AH64D"
        Me.Button_INSTALL_AH64D.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_AH64D.TabIndex = 1168
        Me.Button_INSTALL_AH64D.TabStop = False
        Me.Button_INSTALL_AH64D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_AH64D, "Install Module")
        Me.Button_INSTALL_AH64D.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_AH64D
        '
        Me.Button_UNINSTALL_AH64D.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_AH64D.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_AH64D.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_AH64D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_AH64D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_AH64D.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_AH64D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_AH64D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_AH64D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_AH64D.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_AH64D.Name = "Button_UNINSTALL_AH64D"
        Me.Button_UNINSTALL_AH64D.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_AH64D.TabIndex = 1169
        Me.Button_UNINSTALL_AH64D.TabStop = False
        Me.Button_UNINSTALL_AH64D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_AH64D, "Uninstall Module")
        Me.Button_UNINSTALL_AH64D.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_AH64D
        '
        Me.Button_MANUAL_AH64D.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_AH64D.BackgroundImage = CType(resources.GetObject("Button_MANUAL_AH64D.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_AH64D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_AH64D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_AH64D.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_AH64D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_AH64D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_AH64D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_AH64D.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_AH64D.Name = "Button_MANUAL_AH64D"
        Me.Button_MANUAL_AH64D.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_AH64D.TabIndex = 1170
        Me.Button_MANUAL_AH64D.TabStop = False
        Me.Button_MANUAL_AH64D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_AH64D, "Module Manuals")
        Me.Button_MANUAL_AH64D.UseVisualStyleBackColor = False
        '
        'Button_SHOP_AH64D
        '
        Me.Button_SHOP_AH64D.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_AH64D.BackgroundImage = CType(resources.GetObject("Button_SHOP_AH64D.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_AH64D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_AH64D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_AH64D.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_AH64D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_AH64D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_AH64D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_AH64D.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_AH64D.Name = "Button_SHOP_AH64D"
        Me.Button_SHOP_AH64D.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_AH64D.TabIndex = 1171
        Me.Button_SHOP_AH64D.TabStop = False
        Me.Button_SHOP_AH64D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_AH64D, "Module ED E-Shop Page")
        Me.Button_SHOP_AH64D.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_AH64D
        '
        Me.MetroSetCheckBox_AH64D.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_AH64D.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_AH64D.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_AH64D.Checked = False
        Me.MetroSetCheckBox_AH64D.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_AH64D.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_AH64D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_AH64D.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_AH64D.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_AH64D.IsDerivedStyle = True
        Me.MetroSetCheckBox_AH64D.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_AH64D.Name = "MetroSetCheckBox_AH64D"
        Me.MetroSetCheckBox_AH64D.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_AH64D.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_AH64D.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_AH64D.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_AH64D.TabIndex = 506
        Me.MetroSetCheckBox_AH64D.TabStop = False
        Me.MetroSetCheckBox_AH64D.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_AH64D.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_AH64D, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_AH64D
        '
        Me.Button_STEAM_AH64D.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_AH64D.BackgroundImage = CType(resources.GetObject("Button_STEAM_AH64D.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_AH64D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_AH64D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_AH64D.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_AH64D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_AH64D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_AH64D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_AH64D.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_AH64D.Name = "Button_STEAM_AH64D"
        Me.Button_STEAM_AH64D.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_AH64D.TabIndex = 1198
        Me.Button_STEAM_AH64D.TabStop = False
        Me.Button_STEAM_AH64D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_AH64D, "Module Steam Shop Page")
        Me.Button_STEAM_AH64D.UseVisualStyleBackColor = False
        '
        'Button_AH64D
        '
        Me.Button_AH64D.BackgroundImage = My.Resources.Resources.MODULE_AH_64D
        Me.Button_AH64D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_AH64D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AH64D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_AH64D.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_AH64D.ForeColor = System.Drawing.Color.Black
        Me.Button_AH64D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_AH64D.Location = New System.Drawing.Point(4, 4)
        Me.Button_AH64D.Name = "Button_AH64D"
        Me.Button_AH64D.Size = New System.Drawing.Size(190, 282)
        Me.Button_AH64D.TabIndex = 1490
        Me.Button_AH64D.TabStop = False
        Me.Button_AH64D.Tag = "MODULE"
        Me.Button_AH64D.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_AH64D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_AH64D, "DCS: AH-64D Apache")
        Me.Button_AH64D.UseVisualStyleBackColor = True
        '
        'Panel_KA50v2
        '
        Me.Panel_KA50v2.Controls.Add(Me.MetroSetCheckBox_KA50)
        Me.Panel_KA50v2.Controls.Add(Me.Button_INSTALL_KA50)
        Me.Panel_KA50v2.Controls.Add(Me.Button_UNINSTALL_KA50)
        Me.Panel_KA50v2.Controls.Add(Me.Button_MANUAL_KA50)
        Me.Panel_KA50v2.Controls.Add(Me.Button_SHOP_KA50)
        Me.Panel_KA50v2.Controls.Add(Me.Button_STEAM_KA502)
        Me.Panel_KA50v2.Controls.Add(Me.Button_KA50)
        Me.Panel_KA50v2.Location = New System.Drawing.Point(204, 3)
        Me.Panel_KA50v2.Name = "Panel_KA50v2"
        Me.Panel_KA50v2.Size = New System.Drawing.Size(195, 286)
        Me.Panel_KA50v2.TabIndex = 1493
        Me.Panel_KA50v2.Tag = "DCS, Eagle Dynamics, Attack, Digital"
        '
        'MetroSetCheckBox_KA50
        '
        Me.MetroSetCheckBox_KA50.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_KA50.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_KA50.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_KA50.Checked = False
        Me.MetroSetCheckBox_KA50.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_KA50.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_KA50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_KA50.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_KA50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_KA50.IsDerivedStyle = True
        Me.MetroSetCheckBox_KA50.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_KA50.Name = "MetroSetCheckBox_KA50"
        Me.MetroSetCheckBox_KA50.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_KA50.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_KA50.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_KA50.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_KA50.TabIndex = 536
        Me.MetroSetCheckBox_KA50.TabStop = False
        Me.MetroSetCheckBox_KA50.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_KA50.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_KA50, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_KA50
        '
        Me.Button_INSTALL_KA50.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_KA50.BackgroundImage = CType(resources.GetObject("Button_INSTALL_KA50.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_KA50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_KA50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_KA50.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_KA50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_KA50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_KA50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_KA50.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_KA50.Name = "Button_INSTALL_KA50"
        Me.Button_INSTALL_KA50.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_KA50.TabIndex = 1172
        Me.Button_INSTALL_KA50.TabStop = False
        Me.Button_INSTALL_KA50.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_KA50, "Install Module")
        Me.Button_INSTALL_KA50.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_KA50
        '
        Me.Button_UNINSTALL_KA50.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_KA50.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_KA50.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_KA50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_KA50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_KA50.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_KA50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_KA50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_KA50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_KA50.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_KA50.Name = "Button_UNINSTALL_KA50"
        Me.Button_UNINSTALL_KA50.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_KA50.TabIndex = 1173
        Me.Button_UNINSTALL_KA50.TabStop = False
        Me.Button_UNINSTALL_KA50.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_KA50, "Uninstall Module")
        Me.Button_UNINSTALL_KA50.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_KA50
        '
        Me.Button_MANUAL_KA50.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_KA50.BackgroundImage = CType(resources.GetObject("Button_MANUAL_KA50.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_KA50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_KA50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_KA50.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_KA50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_KA50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_KA50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_KA50.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_KA50.Name = "Button_MANUAL_KA50"
        Me.Button_MANUAL_KA50.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_KA50.TabIndex = 1174
        Me.Button_MANUAL_KA50.TabStop = False
        Me.Button_MANUAL_KA50.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_KA50, "Module Manuals")
        Me.Button_MANUAL_KA50.UseVisualStyleBackColor = False
        '
        'Button_SHOP_KA50
        '
        Me.Button_SHOP_KA50.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_KA50.BackgroundImage = CType(resources.GetObject("Button_SHOP_KA50.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_KA50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_KA50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_KA50.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_KA50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_KA50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_KA50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_KA50.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_KA50.Name = "Button_SHOP_KA50"
        Me.Button_SHOP_KA50.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_KA50.TabIndex = 1175
        Me.Button_SHOP_KA50.TabStop = False
        Me.Button_SHOP_KA50.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_KA50, "Module ED E-Shop Page")
        Me.Button_SHOP_KA50.UseVisualStyleBackColor = False
        '
        'Button_STEAM_KA502
        '
        Me.Button_STEAM_KA502.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_KA502.BackgroundImage = CType(resources.GetObject("Button_STEAM_KA502.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_KA502.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_KA502.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_KA502.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_KA502.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_KA502.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_KA502.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_KA502.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_KA502.Name = "Button_STEAM_KA502"
        Me.Button_STEAM_KA502.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_KA502.TabIndex = 1199
        Me.Button_STEAM_KA502.TabStop = False
        Me.Button_STEAM_KA502.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_KA502, "Module Steam Shop Page")
        Me.Button_STEAM_KA502.UseVisualStyleBackColor = False
        '
        'Button_KA50
        '
        Me.Button_KA50.BackgroundImage = My.Resources.Resources.MODULE_KA_50
        Me.Button_KA50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_KA50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_KA50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_KA50.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_KA50.ForeColor = System.Drawing.Color.Black
        Me.Button_KA50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_KA50.Location = New System.Drawing.Point(4, 4)
        Me.Button_KA50.Name = "Button_KA50"
        Me.Button_KA50.Size = New System.Drawing.Size(190, 282)
        Me.Button_KA50.TabIndex = 1489
        Me.Button_KA50.TabStop = False
        Me.Button_KA50.Tag = "MODULE"
        Me.Button_KA50.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_KA50.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_KA50, "DCS: Ka-50 Hokum A v2.0")
        Me.Button_KA50.UseVisualStyleBackColor = True
        '
        'Panel_KA50v3
        '
        Me.Panel_KA50v3.Controls.Add(Me.MetroSetCheckBox_KA50v3)
        Me.Panel_KA50v3.Controls.Add(Me.Button_INSTALL_KA50v3)
        Me.Panel_KA50v3.Controls.Add(Me.Button_UNINSTALL_KA50v3)
        Me.Panel_KA50v3.Controls.Add(Me.Button_MANUAL_KA50v3)
        Me.Panel_KA50v3.Controls.Add(Me.Button_SHOP_KA50v3)
        Me.Panel_KA50v3.Controls.Add(Me.Button_STEAM_KA503)
        Me.Panel_KA50v3.Controls.Add(Me.Button_KA50v3)
        Me.Panel_KA50v3.Location = New System.Drawing.Point(405, 3)
        Me.Panel_KA50v3.Name = "Panel_KA50v3"
        Me.Panel_KA50v3.Size = New System.Drawing.Size(195, 286)
        Me.Panel_KA50v3.TabIndex = 1495
        Me.Panel_KA50v3.Tag = "DCS, Eagle Dynamics, Attack, Digital"
        '
        'MetroSetCheckBox_KA50v3
        '
        Me.MetroSetCheckBox_KA50v3.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_KA50v3.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_KA50v3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_KA50v3.Checked = False
        Me.MetroSetCheckBox_KA50v3.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_KA50v3.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_KA50v3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_KA50v3.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_KA50v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_KA50v3.IsDerivedStyle = True
        Me.MetroSetCheckBox_KA50v3.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_KA50v3.Name = "MetroSetCheckBox_KA50v3"
        Me.MetroSetCheckBox_KA50v3.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_KA50v3.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_KA50v3.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_KA50v3.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_KA50v3.TabIndex = 1193
        Me.MetroSetCheckBox_KA50v3.TabStop = False
        Me.MetroSetCheckBox_KA50v3.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_KA50v3.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_KA50v3, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_KA50v3
        '
        Me.Button_INSTALL_KA50v3.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_KA50v3.BackgroundImage = CType(resources.GetObject("Button_INSTALL_KA50v3.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_KA50v3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_KA50v3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_KA50v3.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_KA50v3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_KA50v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_KA50v3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_KA50v3.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_KA50v3.Name = "Button_INSTALL_KA50v3"
        Me.Button_INSTALL_KA50v3.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_KA50v3.TabIndex = 1194
        Me.Button_INSTALL_KA50v3.TabStop = False
        Me.Button_INSTALL_KA50v3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_KA50v3, "Install Module")
        Me.Button_INSTALL_KA50v3.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_KA50v3
        '
        Me.Button_UNINSTALL_KA50v3.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_KA50v3.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_KA50v3.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_KA50v3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_KA50v3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_KA50v3.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_KA50v3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_KA50v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_KA50v3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_KA50v3.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_KA50v3.Name = "Button_UNINSTALL_KA50v3"
        Me.Button_UNINSTALL_KA50v3.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_KA50v3.TabIndex = 1195
        Me.Button_UNINSTALL_KA50v3.TabStop = False
        Me.Button_UNINSTALL_KA50v3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_KA50v3, "Uninstall Module")
        Me.Button_UNINSTALL_KA50v3.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_KA50v3
        '
        Me.Button_MANUAL_KA50v3.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_KA50v3.BackgroundImage = CType(resources.GetObject("Button_MANUAL_KA50v3.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_KA50v3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_KA50v3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_KA50v3.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_KA50v3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_KA50v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_KA50v3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_KA50v3.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_KA50v3.Name = "Button_MANUAL_KA50v3"
        Me.Button_MANUAL_KA50v3.Size = New System.Drawing.Size(16, 16)
    End Sub

End Class
