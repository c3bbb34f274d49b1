Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Button_FW190D9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_FW190D9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_FW190D9.ForeColor = System.Drawing.Color.Black
        Me.Button_FW190D9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_FW190D9.Location = New System.Drawing.Point(4, 4)
        Me.Button_FW190D9.Name = "Button_FW190D9"
        Me.Button_FW190D9.Size = New System.Drawing.Size(190, 282)
        Me.Button_FW190D9.TabIndex = 1498
        Me.Button_FW190D9.TabStop = False
        Me.Button_FW190D9.Tag = "MODULE"
        Me.Button_FW190D9.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_FW190D9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_FW190D9, "DCS: FW-190D9 Dora")
        Me.Button_FW190D9.UseVisualStyleBackColor = False
        '
        'Panel_I16
        '
        Me.Panel_I16.Controls.Add(Me.MetroSetCheckBox_I16)
        Me.Panel_I16.Controls.Add(Me.Button_INSTALL_I16)
        Me.Panel_I16.Controls.Add(Me.Button_UNINSTALL_I16)
        Me.Panel_I16.Controls.Add(Me.Button_MANUAL_I16)
        Me.Panel_I16.Controls.Add(Me.Button_SHOP_I16)
        Me.Panel_I16.Controls.Add(Me.Button_STEAM_I16)
        Me.Panel_I16.Controls.Add(Me.Button_I16)
        Me.Panel_I16.Location = New System.Drawing.Point(807, 3)
        Me.Panel_I16.Name = "Panel_I16"
        Me.Panel_I16.Size = New System.Drawing.Size(195, 286)
        Me.Panel_I16.TabIndex = 1506
        Me.Panel_I16.Tag = "DCS, OctopusG, Fighter, WW2"
        '
        'MetroSetCheckBox_I16
        '
        Me.MetroSetCheckBox_I16.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_I16.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_I16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_I16.Checked = False
        Me.MetroSetCheckBox_I16.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_I16.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_I16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_I16.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_I16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_I16.IsDerivedStyle = True
        Me.MetroSetCheckBox_I16.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_I16.Name = "MetroSetCheckBox_I16"
        Me.MetroSetCheckBox_I16.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_I16.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_I16.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_I16.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_I16.TabIndex = 1202
        Me.MetroSetCheckBox_I16.TabStop = False
        Me.MetroSetCheckBox_I16.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_I16.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_I16, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_I16
        '
        Me.Button_INSTALL_I16.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_I16.BackgroundImage = CType(resources.GetObject("Button_INSTALL_I16.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_I16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_INSTALL_I16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_I16.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_I16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_I16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_I16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_I16.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_I16.Name = "Button_INSTALL_I16"
        Me.Button_INSTALL_I16.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_I16.TabIndex = 1220
        Me.Button_INSTALL_I16.TabStop = False
        Me.Button_INSTALL_I16.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_I16, "Install Module")
        Me.Button_INSTALL_I16.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_I16
        '
        Me.Button_UNINSTALL_I16.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_I16.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_I16.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_I16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UNINSTALL_I16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_I16.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_I16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_I16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_I16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_I16.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_I16.Name = "Button_UNINSTALL_I16"
        Me.Button_UNINSTALL_I16.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_I16.TabIndex = 1221
        Me.Button_UNINSTALL_I16.TabStop = False
        Me.Button_UNINSTALL_I16.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_I16, "Uninstall Manuals")
        Me.Button_UNINSTALL_I16.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_I16
        '
        Me.Button_MANUAL_I16.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_I16.BackgroundImage = CType(resources.GetObject("Button_MANUAL_I16.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_I16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MANUAL_I16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_I16.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_I16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_I16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_I16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_I16.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_I16.Name = "Button_MANUAL_I16"
        Me.Button_MANUAL_I16.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_I16.TabIndex = 1222
        Me.Button_MANUAL_I16.TabStop = False
        Me.Button_MANUAL_I16.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_I16, "Module Manuals")
        Me.Button_MANUAL_I16.UseVisualStyleBackColor = False
        '
        'Button_SHOP_I16
        '
        Me.Button_SHOP_I16.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_I16.BackgroundImage = CType(resources.GetObject("Button_SHOP_I16.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_I16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SHOP_I16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_I16.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_I16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_I16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_I16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_I16.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_I16.Name = "Button_SHOP_I16"
        Me.Button_SHOP_I16.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_I16.TabIndex = 1223
        Me.Button_SHOP_I16.TabStop = False
        Me.Button_SHOP_I16.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_I16, "Module ED E-Shop Page")
        Me.Button_SHOP_I16.UseVisualStyleBackColor = False
        '
        'Button_STEAM_I16
        '
        Me.Button_STEAM_I16.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_I16.BackgroundImage = CType(resources.GetObject("Button_STEAM_I16.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_I16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_STEAM_I16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_I16.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_I16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_I16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_I16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_I16.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_I16.Name = "Button_STEAM_I16"
        Me.Button_STEAM_I16.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_I16.TabIndex = 1262
        Me.Button_STEAM_I16.TabStop = False
        Me.Button_STEAM_I16.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_I16, "Module Steam Shop Page")
        Me.Button_STEAM_I16.UseVisualStyleBackColor = False
        '
        'Button_I16
        '
        Me.Button_I16.BackColor = System.Drawing.SystemColors.Control
        Me.Button_I16.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_I16
        Me.Button_I16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_I16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_I16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_I16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_I16.ForeColor = System.Drawing.Color.Black
        Me.Button_I16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_I16.Location = New System.Drawing.Point(4, 4)
        Me.Button_I16.Name = "Button_I16"
        Me.Button_I16.Size = New System.Drawing.Size(190, 282)
        Me.Button_I16.TabIndex = 1497
        Me.Button_I16.TabStop = False
        Me.Button_I16.Tag = "MODULE"
        Me.Button_I16.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_I16.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_I16, "DCS: I-16 Ishachok")
        Me.Button_I16.UseVisualStyleBackColor = False
        '
        'Panel_MOSQUITO
        '
        Me.Panel_MOSQUITO.Controls.Add(Me.MetroSetCheckBox_MOSQUITO)
        Me.Panel_MOSQUITO.Controls.Add(Me.Button_INSTALL_MOSQUITO)
        Me.Panel_MOSQUITO.Controls.Add(Me.Button_UNINSTALL_MOSQUITO)
        Me.Panel_MOSQUITO.Controls.Add(Me.Button_MANUAL_MOSQUITO)
        Me.Panel_MOSQUITO.Controls.Add(Me.Button_SHOP_MOSQUITO)
        Me.Panel_MOSQUITO.Controls.Add(Me.Button_STEAM_MOSQUITO)
        Me.Panel_MOSQUITO.Controls.Add(Me.Button_MOSQUITO)
        Me.Panel_MOSQUITO.Location = New System.Drawing.Point(1008, 3)
        Me.Panel_MOSQUITO.Name = "Panel_MOSQUITO"
        Me.Panel_MOSQUITO.Size = New System.Drawing.Size(195, 286)
        Me.Panel_MOSQUITO.TabIndex = 1507
        Me.Panel_MOSQUITO.Tag = "DCS, Eagle Dynamics, Multi, WW2"
        '
        'MetroSetCheckBox_MOSQUITO
        '
        Me.MetroSetCheckBox_MOSQUITO.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_MOSQUITO.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_MOSQUITO.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_MOSQUITO.Checked = False
        Me.MetroSetCheckBox_MOSQUITO.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_MOSQUITO.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_MOSQUITO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_MOSQUITO.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_MOSQUITO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_MOSQUITO.IsDerivedStyle = True
        Me.MetroSetCheckBox_MOSQUITO.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_MOSQUITO.Name = "MetroSetCheckBox_MOSQUITO"
        Me.MetroSetCheckBox_MOSQUITO.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_MOSQUITO.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_MOSQUITO.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_MOSQUITO.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_MOSQUITO.TabIndex = 1203
        Me.MetroSetCheckBox_MOSQUITO.TabStop = False
        Me.MetroSetCheckBox_MOSQUITO.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_MOSQUITO.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_MOSQUITO, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_MOSQUITO
        '
        Me.Button_INSTALL_MOSQUITO.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_MOSQUITO.BackgroundImage = CType(resources.GetObject("Button_INSTALL_MOSQUITO.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_MOSQUITO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_INSTALL_MOSQUITO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_MOSQUITO.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_MOSQUITO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_MOSQUITO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_MOSQUITO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_MOSQUITO.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_MOSQUITO.Name = "Button_INSTALL_MOSQUITO"
        Me.Button_INSTALL_MOSQUITO.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_MOSQUITO.TabIndex = 1224
        Me.Button_INSTALL_MOSQUITO.TabStop = False
        Me.Button_INSTALL_MOSQUITO.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_MOSQUITO, "Install Module")
        Me.Button_INSTALL_MOSQUITO.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_MOSQUITO
        '
        Me.Button_UNINSTALL_MOSQUITO.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_MOSQUITO.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_MOSQUITO.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_MOSQUITO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UNINSTALL_MOSQUITO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_MOSQUITO.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_MOSQUITO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_MOSQUITO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_MOSQUITO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_MOSQUITO.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_MOSQUITO.Name = "Button_UNINSTALL_MOSQUITO"
        Me.Button_UNINSTALL_MOSQUITO.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_MOSQUITO.TabIndex = 1225
        Me.Button_UNINSTALL_MOSQUITO.TabStop = False
        Me.Button_UNINSTALL_MOSQUITO.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_MOSQUITO, "Uninstall Manuals")
        Me.Button_UNINSTALL_MOSQUITO.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_MOSQUITO
        '
        Me.Button_MANUAL_MOSQUITO.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_MOSQUITO.BackgroundImage = CType(resources.GetObject("Button_MANUAL_MOSQUITO.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_MOSQUITO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MANUAL_MOSQUITO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_MOSQUITO.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_MOSQUITO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_MOSQUITO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_MOSQUITO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_MOSQUITO.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_MOSQUITO.Name = "Button_MANUAL_MOSQUITO"
        Me.Button_MANUAL_MOSQUITO.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_MOSQUITO.TabIndex = 1226
        Me.Button_MANUAL_MOSQUITO.TabStop = False
        Me.Button_MANUAL_MOSQUITO.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_MOSQUITO, "Module Manuals")
        Me.Button_MANUAL_MOSQUITO.UseVisualStyleBackColor = False
        '
        'Button_SHOP_MOSQUITO
        '
        Me.Button_SHOP_MOSQUITO.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_MOSQUITO.BackgroundImage = CType(resources.GetObject("Button_SHOP_MOSQUITO.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_MOSQUITO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SHOP_MOSQUITO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_MOSQUITO.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_MOSQUITO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_MOSQUITO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_MOSQUITO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_MOSQUITO.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_MOSQUITO.Name = "Button_SHOP_MOSQUITO"
        Me.Button_SHOP_MOSQUITO.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_MOSQUITO.TabIndex = 1227
        Me.Button_SHOP_MOSQUITO.TabStop = False
        Me.Button_SHOP_MOSQUITO.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_MOSQUITO, "Module ED E-Shop Page")
        Me.Button_SHOP_MOSQUITO.UseVisualStyleBackColor = False
        '
        'Button_STEAM_MOSQUITO
        '
        Me.Button_STEAM_MOSQUITO.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MOSQUITO.BackgroundImage = CType(resources.GetObject("Button_STEAM_MOSQUITO.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MOSQUITO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_STEAM_MOSQUITO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MOSQUITO.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MOSQUITO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MOSQUITO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MOSQUITO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MOSQUITO.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_MOSQUITO.Name = "Button_STEAM_MOSQUITO"
        Me.Button_STEAM_MOSQUITO.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MOSQUITO.TabIndex = 1263
        Me.Button_STEAM_MOSQUITO.TabStop = False
        Me.Button_STEAM_MOSQUITO.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MOSQUITO, "Module Steam Shop Page")
        Me.Button_STEAM_MOSQUITO.UseVisualStyleBackColor = False
        '
        'Button_MOSQUITO
        '
        Me.Button_MOSQUITO.BackColor = System.Drawing.SystemColors.Control
        Me.Button_MOSQUITO.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_MOSTQUITO
        Me.Button_MOSQUITO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MOSQUITO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MOSQUITO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MOSQUITO.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MOSQUITO.ForeColor = System.Drawing.Color.Black
        Me.Button_MOSQUITO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MOSQUITO.Location = New System.Drawing.Point(4, 4)
        Me.Button_MOSQUITO.Name = "Button_MOSQUITO"
        Me.Button_MOSQUITO.Size = New System.Drawing.Size(190, 282)
        Me.Button_MOSQUITO.TabIndex = 1496
        Me.Button_MOSQUITO.TabStop = False
        Me.Button_MOSQUITO.Tag = "MODULE"
        Me.Button_MOSQUITO.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_MOSQUITO.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MOSQUITO, "DCS: Mosquito FB Mk. VI")
        Me.Button_MOSQUITO.UseVisualStyleBackColor = False
        '
        'Panel_P47D
        '
        Me.Panel_P47D.Controls.Add(Me.Button_INSTALL_P47D)
        Me.Panel_P47D.Controls.Add(Me.Button_UNINSTALL_P47D)
        Me.Panel_P47D.Controls.Add(Me.Button_MANUAL_P47D)
        Me.Panel_P47D.Controls.Add(Me.Button_SHOP_P47D)
        Me.Panel_P47D.Controls.Add(Me.MetroSetCheckBox_P47D)
        Me.Panel_P47D.Controls.Add(Me.Button_STEAM_P47D)
        Me.Panel_P47D.Controls.Add(Me.Button_P47D)
        Me.Panel_P47D.Location = New System.Drawing.Point(3, 295)
        Me.Panel_P47D.Name = "Panel_P47D"
        Me.Panel_P47D.Size = New System.Drawing.Size(195, 286)
        Me.Panel_P47D.TabIndex = 1509
        Me.Panel_P47D.Tag = "DCS, Eagle Dynamics, Fighter, WW2"
        '
        'Button_INSTALL_P47D
        '
        Me.Button_INSTALL_P47D.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_P47D.BackgroundImage = CType(resources.GetObject("Button_INSTALL_P47D.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_P47D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_INSTALL_P47D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_P47D.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_P47D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_P47D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_P47D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_P47D.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_P47D.Name = "Button_INSTALL_P47D"
        Me.Button_INSTALL_P47D.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_P47D.TabIndex = 1238
        Me.Button_INSTALL_P47D.TabStop = False
        Me.Button_INSTALL_P47D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_P47D, "Install Module")
        Me.Button_INSTALL_P47D.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_P47D
        '
        Me.Button_UNINSTALL_P47D.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_P47D.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_P47D.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_P47D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UNINSTALL_P47D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_P47D.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_P47D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_P47D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_P47D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_P47D.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_P47D.Name = "Button_UNINSTALL_P47D"
        Me.Button_UNINSTALL_P47D.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_P47D.TabIndex = 1239
        Me.Button_UNINSTALL_P47D.TabStop = False
        Me.Button_UNINSTALL_P47D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_P47D, "Uninstall Manuals")
        Me.Button_UNINSTALL_P47D.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_P47D
        '
        Me.Button_MANUAL_P47D.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_P47D.BackgroundImage = CType(resources.GetObject("Button_MANUAL_P47D.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_P47D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MANUAL_P47D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_P47D.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_P47D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_P47D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_P47D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_P47D.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_P47D.Name = "Button_MANUAL_P47D"
        Me.Button_MANUAL_P47D.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_P47D.TabIndex = 1240
        Me.Button_MANUAL_P47D.TabStop = False
        Me.Button_MANUAL_P47D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_P47D, "Module Manuals")
        Me.Button_MANUAL_P47D.UseVisualStyleBackColor = False
        '
        'Button_SHOP_P47D
        '
        Me.Button_SHOP_P47D.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_P47D.BackgroundImage = CType(resources.GetObject("Button_SHOP_P47D.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_P47D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SHOP_P47D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_P47D.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_P47D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_P47D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_P47D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_P47D.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_P47D.Name = "Button_SHOP_P47D"
        Me.Button_SHOP_P47D.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_P47D.TabIndex = 1241
        Me.Button_SHOP_P47D.TabStop = False
        Me.Button_SHOP_P47D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_P47D, "Module ED E-Shop Page")
        Me.Button_SHOP_P47D.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_P47D
        '
        Me.MetroSetCheckBox_P47D.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_P47D.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_P47D.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_P47D.Checked = False
        Me.MetroSetCheckBox_P47D.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_P47D.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_P47D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_P47D.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_P47D.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_P47D.IsDerivedStyle = True
        Me.MetroSetCheckBox_P47D.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_P47D.Name = "MetroSetCheckBox_P47D"
        Me.MetroSetCheckBox_P47D.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_P47D.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_P47D.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_P47D.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_P47D.TabIndex = 1229
        Me.MetroSetCheckBox_P47D.TabStop = False
        Me.MetroSetCheckBox_P47D.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_P47D.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_P47D, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_P47D
        '
        Me.Button_STEAM_P47D.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_P47D.BackgroundImage = CType(resources.GetObject("Button_STEAM_P47D.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_P47D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_STEAM_P47D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_P47D.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_P47D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_P47D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_P47D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_P47D.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_P47D.Name = "Button_STEAM_P47D"
        Me.Button_STEAM_P47D.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_P47D.TabIndex = 1264
        Me.Button_STEAM_P47D.TabStop = False
        Me.Button_STEAM_P47D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_P47D, "Module Steam Shop Page")
        Me.Button_STEAM_P47D.UseVisualStyleBackColor = False
        '
        'Button_P47D
        '
        Me.Button_P47D.BackColor = System.Drawing.SystemColors.Control
        Me.Button_P47D.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_P47D
        Me.Button_P47D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_P47D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_P47D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_P47D.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_P47D.ForeColor = System.Drawing.Color.Black
        Me.Button_P47D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_P47D.Location = New System.Drawing.Point(4, 4)
        Me.Button_P47D.Name = "Button_P47D"
        Me.Button_P47D.Size = New System.Drawing.Size(190, 282)
        Me.Button_P47D.TabIndex = 1495
        Me.Button_P47D.TabStop = False
        Me.Button_P47D.Tag = "MODULE"
        Me.Button_P47D.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_P47D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_P47D, "DCS: P-47D-30 Thunderbolt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: P-47D-30 b.11 Thunderbolt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: P-47D-40 Thunderbolt")
        Me.Button_P47D.UseVisualStyleBackColor = False
        '
        'Panel_P51D
        '
        Me.Panel_P51D.Controls.Add(Me.MetroSetCheckBox_P51D)
        Me.Panel_P51D.Controls.Add(Me.Button_INSTALL_P51D)
        Me.Panel_P51D.Controls.Add(Me.Button_UNINSTALL_P51D)
        Me.Panel_P51D.Controls.Add(Me.Button_MANUAL_P51D)
        Me.Panel_P51D.Controls.Add(Me.Button_STEAM_P51D)
        Me.Panel_P51D.Controls.Add(Me.Button_SHOP_P51D)
        Me.Panel_P51D.Controls.Add(Me.Button_P51D)
        Me.Panel_P51D.Location = New System.Drawing.Point(204, 295)
        Me.Panel_P51D.Name = "Panel_P51D"
        Me.Panel_P51D.Size = New System.Drawing.Size(195, 286)
        Me.Panel_P51D.TabIndex = 1509
        Me.Panel_P51D.Tag = "DCS, Eagle Dynamics, Fighter, WW2"
        '
        'MetroSetCheckBox_P51D
        '
        Me.MetroSetCheckBox_P51D.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_P51D.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_P51D.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_P51D.Checked = False
        Me.MetroSetCheckBox_P51D.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_P51D.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_P51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_P51D.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_P51D.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_P51D.IsDerivedStyle = True
        Me.MetroSetCheckBox_P51D.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_P51D.Name = "MetroSetCheckBox_P51D"
        Me.MetroSetCheckBox_P51D.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_P51D.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_P51D.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_P51D.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_P51D.TabIndex = 1234
        Me.MetroSetCheckBox_P51D.TabStop = False
        Me.MetroSetCheckBox_P51D.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_P51D.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_P51D, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_P51D
        '
        Me.Button_INSTALL_P51D.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_P51D.BackgroundImage = CType(resources.GetObject("Button_INSTALL_P51D.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_P51D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_INSTALL_P51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_P51D.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_P51D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_P51D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_P51D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_P51D.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_P51D.Name = "Button_INSTALL_P51D"
        Me.Button_INSTALL_P51D.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_P51D.TabIndex = 1242
        Me.Button_INSTALL_P51D.TabStop = False
        Me.Button_INSTALL_P51D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_P51D, "Install Module")
        Me.Button_INSTALL_P51D.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_P51D
        '
        Me.Button_UNINSTALL_P51D.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_P51D.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_P51D.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_P51D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UNINSTALL_P51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_P51D.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_P51D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_P51D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_P51D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_P51D.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_P51D.Name = "Button_UNINSTALL_P51D"
        Me.Button_UNINSTALL_P51D.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_P51D.TabIndex = 1243
        Me.Button_UNINSTALL_P51D.TabStop = False
        Me.Button_UNINSTALL_P51D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_P51D, "Uninstall Manuals")
        Me.Button_UNINSTALL_P51D.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_P51D
        '
        Me.Button_MANUAL_P51D.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_P51D.BackgroundImage = CType(resources.GetObject("Button_MANUAL_P51D.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_P51D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MANUAL_P51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_P51D.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_P51D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_P51D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_P51D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_P51D.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_P51D.Name = "Button_MANUAL_P51D"
        Me.Button_MANUAL_P51D.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_P51D.TabIndex = 1244
        Me.Button_MANUAL_P51D.TabStop = False
        Me.Button_MANUAL_P51D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_P51D, "Module Manuals")
        Me.Button_MANUAL_P51D.UseVisualStyleBackColor = False
        '
        'Button_STEAM_P51D
        '
        Me.Button_STEAM_P51D.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_P51D.BackgroundImage = CType(resources.GetObject("Button_STEAM_P51D.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_P51D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_STEAM_P51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_P51D.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_P51D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_P51D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_P51D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_P51D.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_P51D.Name = "Button_STEAM_P51D"
        Me.Button_STEAM_P51D.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_P51D.TabIndex = 1265
        Me.Button_STEAM_P51D.TabStop = False
        Me.Button_STEAM_P51D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_P51D, "Module Steam Shop Page")
        Me.Button_STEAM_P51D.UseVisualStyleBackColor = False
        '
        'Button_SHOP_P51D
        '
        Me.Button_SHOP_P51D.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_P51D.BackgroundImage = CType(resources.GetObject("Button_SHOP_P51D.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_P51D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SHOP_P51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_P51D.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_P51D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_P51D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_P51D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_P51D.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_P51D.Name = "Button_SHOP_P51D"
        Me.Button_SHOP_P51D.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_P51D.TabIndex = 1245
        Me.Button_SHOP_P51D.TabStop = False
        Me.Button_SHOP_P51D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_P51D, "Module ED E-Shop Page")
        Me.Button_SHOP_P51D.UseVisualStyleBackColor = False
        '
        'Button_P51D
        '
        Me.Button_P51D.BackColor = System.Drawing.SystemColors.Control
        Me.Button_P51D.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.MODULE_P51D
        Me.Button_P51D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_P51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_P51D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_P51D.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_P51D.ForeColor = System.Drawing.Color.Black
        Me.Button_P51D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_P51D.Location = New System.Drawing.Point(4, 4)
        Me.Button_P51D.Name = "Button_P51D"
        Me.Button_P51D.Size = New System.Drawing.Size(190, 282)
        Me.Button_P51D.TabIndex = 1494
        Me.Button_P51D.TabStop = False
        Me.Button_P51D.Tag = "MODULE"
        Me.Button_P51D.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_P51D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_P51D, "DCS: P-51D-25 Mustang" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: P-51D-30 Mustang")
        Me.Button_P51D.UseVisualStyleBackColor = False
        '
        'Panel_SPITFIRE
        '
        Me.Panel_SPITFIRE.Controls.Add(Me.MetroSetCheckBox_SPITFIRE)
        Me.Panel_SPITFIRE.Controls.Add(Me.Button_INSTALL_SPITFIRE)
        Me.Panel_SPITFIRE.Controls.Add(Me.Button_UNINSTALL_SPITFIRE)
        Me.Panel_SPITFIRE.Controls.Add(Me.Button_STEAM_SPIT)
        Me.Panel_SPITFIRE.Controls.Add(Me.Button_MANUAL_SPITFIRE)
        Me.Panel_SPITFIRE.Controls.Add(Me.Button_SHOP_SPITFIRE)
        Me.Panel_SPITFIRE.Controls.Add(Me.Button_SPITFIRE)
        Me.Panel_SPITFIRE.Location = New System.Drawing.Point(405, 295)
        Me.Panel_SPITFIRE.Name = "Panel_SPITFIRE"
        Me.Panel_SPITFIRE.Size = New System.Drawing.Size(195, 286)
        Me.Panel_SPITFIRE.TabIndex = 1509
        Me.Panel_SPITFIRE.Tag = "DCS, Eagle Dynamics, Fighter, WW2"
        '
        'MetroSetCheckBox_SPITFIRE
        '
        Me.MetroSetCheckBox_SPITFIRE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_SPITFIRE.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_SPITFIRE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_SPITFIRE.Checked = False
        Me.MetroSetCheckBox_SPITFIRE.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_SPITFIRE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_SPITFIRE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_SPITFIRE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_SPITFIRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_SPITFIRE.IsDerivedStyle = True
        Me.MetroSetCheckBox_SPITFIRE.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_SPITFIRE.Name = "MetroSetCheckBox_SPITFIRE"
        Me.MetroSetCheckBox_SPITFIRE.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_SPITFIRE.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_SPITFIRE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_SPITFIRE.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_SPITFIRE.TabIndex = 1235
        Me.MetroSetCheckBox_SPITFIRE.TabStop = False
        Me.MetroSetCheckBox_SPITFIRE.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_SPITFIRE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_SPITFIRE, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_SPITFIRE
        '
        Me.Button_INSTALL_SPITFIRE.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_SPITFIRE.BackgroundImage = CType(resources.GetObject("Button_INSTALL_SPITFIRE.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_SPITFIRE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_INSTALL_SPITFIRE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_SPITFIRE.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_SPITFIRE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_SPITFIRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_SPITFIRE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_SPITFIRE.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_SPITFIRE.Name = "Button_INSTALL_SPITFIRE"
        Me.Button_INSTALL_SPITFIRE.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_SPITFIRE.TabIndex = 1246
        Me.Button_INSTALL_SPITFIRE.TabStop = False
        Me.Button_INSTALL_SPITFIRE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_SPITFIRE, "Install Module")
        Me.Button_INSTALL_SPITFIRE.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_SPITFIRE
        '
        Me.Button_UNINSTALL_SPITFIRE.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_SPITFIRE.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_SPITFIRE.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_SPITFIRE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_UNINSTALL_SPITFIRE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_SPITFIRE.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_SPITFIRE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_SPITFIRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_SPITFIRE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_SPITFIRE.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_SPITFIRE.Name = "Button_UNINSTALL_SPITFIRE"
        Me.Button_UNINSTALL_SPITFIRE.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_SPITFIRE.TabIndex = 1247
        Me.Button_UNINSTALL_SPITFIRE.TabStop = False
        Me.Button_UNINSTALL_SPITFIRE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_SPITFIRE, "Uninstall Manuals")
        Me.Button_UNINSTALL_SPITFIRE.UseVisualStyleBackColor = False
        '
        'Button_STEAM_SPIT
        '
        Me.Button_STEAM_SPIT.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_SPIT.BackgroundImage = CType(resources.GetObject("Button_STEAM_SPIT.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_SPIT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_STEAM_SPIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_SPIT.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_SPIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_SPIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_SPIT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_SPIT.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_SPIT.Name = "Button_STEAM_SPIT"
        Me.Button_STEAM_SPIT.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_SPIT.TabIndex = 1266
        Me.Button_STEAM_SPIT.TabStop = False
        Me.Button_STEAM_SPIT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_SPIT, "Module Steam Shop Page")
        Me.Button_STEAM_SPIT.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_SPITFIRE
        '
        Me.Button_MANUAL_SPITFIRE.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_SPITFIRE.BackgroundImage = CType(resources.GetObject("Button_MANUAL_SPITFIRE.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_SPITFIRE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MANUAL_SPITFIRE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_SPITFIRE.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_SPITFIRE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_SPITFIRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_SPITFIRE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_SPITFIRE.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_SPITFIRE.Name = "Button_MANUAL_SPITFIRE"
        Me.Button_MANUAL_SPITFIRE.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_SPITFIRE.TabIndex = 1248
        Me.Button_MANUAL_SPITFIRE.TabStop = False
        Me.Button_MANUAL_SPITFIRE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_SPITFIRE, "Module Manuals")
        Me.Button_MANUAL_SPITFIRE.UseVisualStyleBackColor = False
        '
        'Button_SHOP_SPITFIRE
        '
        Me.Button_SHOP_SPITFIRE.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_SPITFIRE.BackgroundImage = CType(resources.GetObject("Button_SHOP_SPITFIRE.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_SPITFIRE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SHOP_SPITFIRE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_SPITFIRE.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_SPITFIRE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_SPITFIRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_SPITFIRE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_SPITFIRE.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_SPITFIRE.Name = "Button_SHOP_SPITFIRE"
        Me.Button_SHOP_SPITFIRE.Size = New System.Drawing.Size(16, 16)
    End Sub

End Class
