Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart37()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_PERSIANGULF, "Module Manuals")
        Me.Button_MANUAL_PERSIANGULF.UseVisualStyleBackColor = False
        Me.Button_SHOP_PERSIANGULF.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_PERSIANGULF.BackgroundImage = CType(resources.GetObject("Button_SHOP_PERSIANGULF.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_PERSIANGULF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_PERSIANGULF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_PERSIANGULF.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_PERSIANGULF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_PERSIANGULF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_PERSIANGULF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_PERSIANGULF.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_PERSIANGULF.Name = "Button_SHOP_PERSIANGULF"
        Me.Button_SHOP_PERSIANGULF.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_PERSIANGULF.TabIndex = 1294
        Me.Button_SHOP_PERSIANGULF.TabStop = False
        Me.Button_SHOP_PERSIANGULF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_PERSIANGULF, "Module ED E-Shop Page")
        Me.Button_SHOP_PERSIANGULF.UseVisualStyleBackColor = False
        Me.Button_STEAM_PERSIANGULF.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_PERSIANGULF.BackgroundImage = CType(resources.GetObject("Button_STEAM_PERSIANGULF.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_PERSIANGULF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_PERSIANGULF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_PERSIANGULF.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_PERSIANGULF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_PERSIANGULF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_PERSIANGULF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_PERSIANGULF.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_PERSIANGULF.Name = "Button_STEAM_PERSIANGULF"
        Me.Button_STEAM_PERSIANGULF.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_PERSIANGULF.TabIndex = 1318
        Me.Button_STEAM_PERSIANGULF.TabStop = False
        Me.Button_STEAM_PERSIANGULF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_PERSIANGULF, "Module Steam Shop Page")
        Me.Button_STEAM_PERSIANGULF.UseVisualStyleBackColor = False
        Me.Button_PERSIANGULF.BackgroundImage = My.Resources.Resources.MODULE_PERSIANGULF
        Me.Button_PERSIANGULF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_PERSIANGULF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PERSIANGULF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PERSIANGULF.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_PERSIANGULF.ForeColor = System.Drawing.Color.Black
        Me.Button_PERSIANGULF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PERSIANGULF.Location = New System.Drawing.Point(4, 4)
        Me.Button_PERSIANGULF.Name = "Button_PERSIANGULF"
        Me.Button_PERSIANGULF.Size = New System.Drawing.Size(190, 282)
        Me.Button_PERSIANGULF.TabIndex = 1487
        Me.Button_PERSIANGULF.TabStop = False
        Me.Button_PERSIANGULF.Tag = "MODULE"
        Me.Button_PERSIANGULF.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_PERSIANGULF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_PERSIANGULF, "DCS: Persian Gulf Theater")
        Me.Button_PERSIANGULF.UseVisualStyleBackColor = True
        Me.Panel_TRN_CHANNEL.Controls.Add(Me.MetroSetCheckBox_THECHANNEL)
        Me.Panel_TRN_CHANNEL.Controls.Add(Me.Button_INSTALL_THECHANNEL)
        Me.Panel_TRN_CHANNEL.Controls.Add(Me.Button_UNINSTALL_THECHANNEL)
        Me.Panel_TRN_CHANNEL.Controls.Add(Me.Button_MANUAL_THECHANNEL)
        Me.Panel_TRN_CHANNEL.Controls.Add(Me.Button_SHOP_THECHANNEL)
        Me.Panel_TRN_CHANNEL.Controls.Add(Me.Button_STEAM_THECHANNEL)
        Me.Panel_TRN_CHANNEL.Controls.Add(Me.Button_THECHANNEL)
        Me.Panel_TRN_CHANNEL.Location = New System.Drawing.Point(807, 3)
        Me.Panel_TRN_CHANNEL.Name = "Panel_TRN_CHANNEL"
        Me.Panel_TRN_CHANNEL.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRN_CHANNEL.TabIndex = 1496
        Me.Panel_TRN_CHANNEL.Tag = "DCS, Eagle Dynamics, WW2"
        Me.MetroSetCheckBox_THECHANNEL.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_THECHANNEL.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_THECHANNEL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_THECHANNEL.Checked = False
        Me.MetroSetCheckBox_THECHANNEL.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_THECHANNEL.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_THECHANNEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_THECHANNEL.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_THECHANNEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_THECHANNEL.IsDerivedStyle = True
        Me.MetroSetCheckBox_THECHANNEL.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_THECHANNEL.Name = "MetroSetCheckBox_THECHANNEL"
        Me.MetroSetCheckBox_THECHANNEL.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_THECHANNEL.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_THECHANNEL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_THECHANNEL.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_THECHANNEL.TabIndex = 1277
        Me.MetroSetCheckBox_THECHANNEL.TabStop = False
        Me.MetroSetCheckBox_THECHANNEL.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_THECHANNEL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_THECHANNEL, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_INSTALL_THECHANNEL.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_THECHANNEL.BackgroundImage = CType(resources.GetObject("Button_INSTALL_THECHANNEL.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_THECHANNEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_THECHANNEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_THECHANNEL.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_THECHANNEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_THECHANNEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_THECHANNEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_THECHANNEL.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_THECHANNEL.Name = "Button_INSTALL_THECHANNEL"
        Me.Button_INSTALL_THECHANNEL.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_THECHANNEL.TabIndex = 1295
        Me.Button_INSTALL_THECHANNEL.TabStop = False
        Me.Button_INSTALL_THECHANNEL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_THECHANNEL, "Install Module")
        Me.Button_INSTALL_THECHANNEL.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_THECHANNEL.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_THECHANNEL.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_THECHANNEL.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_THECHANNEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_THECHANNEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_THECHANNEL.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_THECHANNEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_THECHANNEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_THECHANNEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_THECHANNEL.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_THECHANNEL.Name = "Button_UNINSTALL_THECHANNEL"
        Me.Button_UNINSTALL_THECHANNEL.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_THECHANNEL.TabIndex = 1296
        Me.Button_UNINSTALL_THECHANNEL.TabStop = False
        Me.Button_UNINSTALL_THECHANNEL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_THECHANNEL, "Uninstall Module")
        Me.Button_UNINSTALL_THECHANNEL.UseVisualStyleBackColor = False
        Me.Button_MANUAL_THECHANNEL.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_THECHANNEL.BackgroundImage = CType(resources.GetObject("Button_MANUAL_THECHANNEL.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_THECHANNEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_THECHANNEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_THECHANNEL.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_THECHANNEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_THECHANNEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_THECHANNEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_THECHANNEL.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_THECHANNEL.Name = "Button_MANUAL_THECHANNEL"
        Me.Button_MANUAL_THECHANNEL.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_THECHANNEL.TabIndex = 1297
        Me.Button_MANUAL_THECHANNEL.TabStop = False
        Me.Button_MANUAL_THECHANNEL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_THECHANNEL, "Module Manuals")
        Me.Button_MANUAL_THECHANNEL.UseVisualStyleBackColor = False
        Me.Button_SHOP_THECHANNEL.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_THECHANNEL.BackgroundImage = CType(resources.GetObject("Button_SHOP_THECHANNEL.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_THECHANNEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_THECHANNEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_THECHANNEL.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_THECHANNEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_THECHANNEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_THECHANNEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_THECHANNEL.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_THECHANNEL.Name = "Button_SHOP_THECHANNEL"
        Me.Button_SHOP_THECHANNEL.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_THECHANNEL.TabIndex = 1298
        Me.Button_SHOP_THECHANNEL.TabStop = False
        Me.Button_SHOP_THECHANNEL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_THECHANNEL, "Module ED E-Shop Page")
        Me.Button_SHOP_THECHANNEL.UseVisualStyleBackColor = False
        Me.Button_STEAM_THECHANNEL.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_THECHANNEL.BackgroundImage = CType(resources.GetObject("Button_STEAM_THECHANNEL.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_THECHANNEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_THECHANNEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_THECHANNEL.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_THECHANNEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_THECHANNEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_THECHANNEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_THECHANNEL.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_THECHANNEL.Name = "Button_STEAM_THECHANNEL"
        Me.Button_STEAM_THECHANNEL.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_THECHANNEL.TabIndex = 1319
        Me.Button_STEAM_THECHANNEL.TabStop = False
        Me.Button_STEAM_THECHANNEL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_THECHANNEL, "Module Steam Shop Page")
        Me.Button_STEAM_THECHANNEL.UseVisualStyleBackColor = False
        Me.Button_THECHANNEL.BackgroundImage = My.Resources.Resources.MODULE_THECHANNEL
        Me.Button_THECHANNEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_THECHANNEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_THECHANNEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_THECHANNEL.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_THECHANNEL.ForeColor = System.Drawing.Color.Black
        Me.Button_THECHANNEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_THECHANNEL.Location = New System.Drawing.Point(4, 4)
        Me.Button_THECHANNEL.Name = "Button_THECHANNEL"
        Me.Button_THECHANNEL.Size = New System.Drawing.Size(190, 282)
        Me.Button_THECHANNEL.TabIndex = 1486
        Me.Button_THECHANNEL.TabStop = False
        Me.Button_THECHANNEL.Tag = "MODULE"
        Me.Button_THECHANNEL.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_THECHANNEL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_THECHANNEL, "DCS: The Channel (Historical) Theater")
        Me.Button_THECHANNEL.UseVisualStyleBackColor = True
        Me.Panel_TRN_SYRIA.Controls.Add(Me.MetroSetCheckBox_SYRIA)
        Me.Panel_TRN_SYRIA.Controls.Add(Me.Button_INSTALL_SYRIA)
        Me.Panel_TRN_SYRIA.Controls.Add(Me.Button_UNINSTALL_SYRIA)
        Me.Panel_TRN_SYRIA.Controls.Add(Me.Button_MANUAL_SYRIA)
        Me.Panel_TRN_SYRIA.Controls.Add(Me.Button_SHOP_SYRIA)
        Me.Panel_TRN_SYRIA.Controls.Add(Me.Button_STEAM_SYRIA)
        Me.Panel_TRN_SYRIA.Controls.Add(Me.Button_SYRIA)
        Me.Panel_TRN_SYRIA.Location = New System.Drawing.Point(1008, 3)
        Me.Panel_TRN_SYRIA.Name = "Panel_TRN_SYRIA"
        Me.Panel_TRN_SYRIA.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRN_SYRIA.TabIndex = 1494
        Me.Panel_TRN_SYRIA.Tag = "DCS, Eagle Dynamics, Digital"
        Me.MetroSetCheckBox_SYRIA.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_SYRIA.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_SYRIA.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_SYRIA.Checked = False
        Me.MetroSetCheckBox_SYRIA.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_SYRIA.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_SYRIA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_SYRIA.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_SYRIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_SYRIA.IsDerivedStyle = True
        Me.MetroSetCheckBox_SYRIA.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_SYRIA.Name = "MetroSetCheckBox_SYRIA"
        Me.MetroSetCheckBox_SYRIA.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_SYRIA.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_SYRIA.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_SYRIA.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_SYRIA.TabIndex = 1278
        Me.MetroSetCheckBox_SYRIA.TabStop = False
        Me.MetroSetCheckBox_SYRIA.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_SYRIA.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_SYRIA, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_INSTALL_SYRIA.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_SYRIA.BackgroundImage = CType(resources.GetObject("Button_INSTALL_SYRIA.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_SYRIA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_SYRIA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_SYRIA.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_SYRIA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_SYRIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_SYRIA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_SYRIA.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_SYRIA.Name = "Button_INSTALL_SYRIA"
        Me.Button_INSTALL_SYRIA.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_SYRIA.TabIndex = 1299
        Me.Button_INSTALL_SYRIA.TabStop = False
        Me.Button_INSTALL_SYRIA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_SYRIA, "Install Module")
        Me.Button_INSTALL_SYRIA.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_SYRIA.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_SYRIA.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_SYRIA.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_SYRIA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_SYRIA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_SYRIA.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_SYRIA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_SYRIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_SYRIA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_SYRIA.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_SYRIA.Name = "Button_UNINSTALL_SYRIA"
        Me.Button_UNINSTALL_SYRIA.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_SYRIA.TabIndex = 1300
        Me.Button_UNINSTALL_SYRIA.TabStop = False
        Me.Button_UNINSTALL_SYRIA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_SYRIA, "Uninstall Module")
        Me.Button_UNINSTALL_SYRIA.UseVisualStyleBackColor = False
        Me.Button_MANUAL_SYRIA.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_SYRIA.BackgroundImage = CType(resources.GetObject("Button_MANUAL_SYRIA.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_SYRIA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_SYRIA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_SYRIA.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_SYRIA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_SYRIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_SYRIA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_SYRIA.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_SYRIA.Name = "Button_MANUAL_SYRIA"
        Me.Button_MANUAL_SYRIA.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_SYRIA.TabIndex = 1301
        Me.Button_MANUAL_SYRIA.TabStop = False
        Me.Button_MANUAL_SYRIA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_SYRIA, "Module Manuals")
        Me.Button_MANUAL_SYRIA.UseVisualStyleBackColor = False
        Me.Button_SHOP_SYRIA.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_SYRIA.BackgroundImage = CType(resources.GetObject("Button_SHOP_SYRIA.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_SYRIA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_SYRIA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_SYRIA.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_SYRIA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_SYRIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_SYRIA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_SYRIA.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_SYRIA.Name = "Button_SHOP_SYRIA"
        Me.Button_SHOP_SYRIA.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_SYRIA.TabIndex = 1302
        Me.Button_SHOP_SYRIA.TabStop = False
        Me.Button_SHOP_SYRIA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_SYRIA, "Module ED E-Shop Page")
        Me.Button_SHOP_SYRIA.UseVisualStyleBackColor = False
        Me.Button_STEAM_SYRIA.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_SYRIA.BackgroundImage = CType(resources.GetObject("Button_STEAM_SYRIA.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_SYRIA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_SYRIA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_SYRIA.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_SYRIA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_SYRIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_SYRIA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_SYRIA.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_SYRIA.Name = "Button_STEAM_SYRIA"
        Me.Button_STEAM_SYRIA.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_SYRIA.TabIndex = 1320
        Me.Button_STEAM_SYRIA.TabStop = False
        Me.Button_STEAM_SYRIA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_SYRIA, "Module Steam Shop Page")
        Me.Button_STEAM_SYRIA.UseVisualStyleBackColor = False
        Me.Button_SYRIA.BackgroundImage = My.Resources.Resources.MODULE_SYRIA
        Me.Button_SYRIA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SYRIA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SYRIA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SYRIA.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SYRIA.ForeColor = System.Drawing.Color.Black
        Me.Button_SYRIA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SYRIA.Location = New System.Drawing.Point(4, 4)
        Me.Button_SYRIA.Name = "Button_SYRIA"
        Me.Button_SYRIA.Size = New System.Drawing.Size(190, 282)
        Me.Button_SYRIA.TabIndex = 1485
        Me.Button_SYRIA.TabStop = False
        Me.Button_SYRIA.Tag = "MODULE"
        Me.Button_SYRIA.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_SYRIA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SYRIA, "DCS: Syria Theater")
        Me.Button_SYRIA.UseVisualStyleBackColor = True
        Me.Panel_TRN_MARIANAS_MDN.Controls.Add(Me.Button_INSTALL_MARIANAISLANDS)
        Me.Panel_TRN_MARIANAS_MDN.Controls.Add(Me.Button_UNINSTALL_MARIANAISLANDS)
        Me.Panel_TRN_MARIANAS_MDN.Controls.Add(Me.Button_STEAM_MARIANA)
        Me.Panel_TRN_MARIANAS_MDN.Controls.Add(Me.Button_MANUAL_MARIANAISLANDS)
        Me.Panel_TRN_MARIANAS_MDN.Controls.Add(Me.Button_SHOP_MARIANAISLANDS)
        Me.Panel_TRN_MARIANAS_MDN.Controls.Add(Me.MetroSetCheckBox_MARIANAISLANDS)
        Me.Panel_TRN_MARIANAS_MDN.Controls.Add(Me.Button_MARIANAISLANDS)
        Me.Panel_TRN_MARIANAS_MDN.Location = New System.Drawing.Point(3, 295)
        Me.Panel_TRN_MARIANAS_MDN.Name = "Panel_TRN_MARIANAS_MDN"
        Me.Panel_TRN_MARIANAS_MDN.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRN_MARIANAS_MDN.TabIndex = 1495
        Me.Panel_TRN_MARIANAS_MDN.Tag = "DCS, Eagle Dynamics, Digital"
        Me.Button_INSTALL_MARIANAISLANDS.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_MARIANAISLANDS.BackgroundImage = CType(resources.GetObject("Button_INSTALL_MARIANAISLANDS.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_MARIANAISLANDS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_MARIANAISLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_MARIANAISLANDS.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_MARIANAISLANDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_MARIANAISLANDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_MARIANAISLANDS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_MARIANAISLANDS.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_MARIANAISLANDS.Name = "Button_INSTALL_MARIANAISLANDS"
        Me.Button_INSTALL_MARIANAISLANDS.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_MARIANAISLANDS.TabIndex = 1307
        Me.Button_INSTALL_MARIANAISLANDS.TabStop = False
        Me.Button_INSTALL_MARIANAISLANDS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_MARIANAISLANDS, "Install Module")
        Me.Button_INSTALL_MARIANAISLANDS.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_MARIANAISLANDS.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_MARIANAISLANDS.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_MARIANAISLANDS.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_MARIANAISLANDS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_MARIANAISLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_MARIANAISLANDS.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_MARIANAISLANDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_MARIANAISLANDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_MARIANAISLANDS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_MARIANAISLANDS.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_MARIANAISLANDS.Name = "Button_UNINSTALL_MARIANAISLANDS"
        Me.Button_UNINSTALL_MARIANAISLANDS.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_MARIANAISLANDS.TabIndex = 1308
        Me.Button_UNINSTALL_MARIANAISLANDS.TabStop = False
        Me.Button_UNINSTALL_MARIANAISLANDS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_MARIANAISLANDS, "Uninstall Module")
        Me.Button_UNINSTALL_MARIANAISLANDS.UseVisualStyleBackColor = False
        Me.Button_STEAM_MARIANA.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MARIANA.BackgroundImage = CType(resources.GetObject("Button_STEAM_MARIANA.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MARIANA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_MARIANA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MARIANA.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MARIANA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MARIANA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MARIANA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MARIANA.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_MARIANA.Name = "Button_STEAM_MARIANA"
        Me.Button_STEAM_MARIANA.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MARIANA.TabIndex = 1321
        Me.Button_STEAM_MARIANA.TabStop = False
        Me.Button_STEAM_MARIANA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MARIANA, "Module Steam Shop Page")
        Me.Button_STEAM_MARIANA.UseVisualStyleBackColor = False
        Me.Button_MANUAL_MARIANAISLANDS.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_MARIANAISLANDS.BackgroundImage = CType(resources.GetObject("Button_MANUAL_MARIANAISLANDS.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_MARIANAISLANDS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_MARIANAISLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_MARIANAISLANDS.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_MARIANAISLANDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_MARIANAISLANDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_MARIANAISLANDS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_MARIANAISLANDS.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_MARIANAISLANDS.Name = "Button_MANUAL_MARIANAISLANDS"
        Me.Button_MANUAL_MARIANAISLANDS.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_MARIANAISLANDS.TabIndex = 1309
        Me.Button_MANUAL_MARIANAISLANDS.TabStop = False
        Me.Button_MANUAL_MARIANAISLANDS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_MARIANAISLANDS, "Module Manuals")
        Me.Button_MANUAL_MARIANAISLANDS.UseVisualStyleBackColor = False
        Me.Button_SHOP_MARIANAISLANDS.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_MARIANAISLANDS.BackgroundImage = CType(resources.GetObject("Button_SHOP_MARIANAISLANDS.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_MARIANAISLANDS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_MARIANAISLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_MARIANAISLANDS.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_MARIANAISLANDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_MARIANAISLANDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_MARIANAISLANDS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_MARIANAISLANDS.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_MARIANAISLANDS.Name = "Button_SHOP_MARIANAISLANDS"
        Me.Button_SHOP_MARIANAISLANDS.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_MARIANAISLANDS.TabIndex = 1310
        Me.Button_SHOP_MARIANAISLANDS.TabStop = False
        Me.Button_SHOP_MARIANAISLANDS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_MARIANAISLANDS, "Module ED E-Shop Page")
        Me.Button_SHOP_MARIANAISLANDS.UseVisualStyleBackColor = False
        Me.MetroSetCheckBox_MARIANAISLANDS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_MARIANAISLANDS.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_MARIANAISLANDS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_MARIANAISLANDS.Checked = False
        Me.MetroSetCheckBox_MARIANAISLANDS.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_MARIANAISLANDS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_MARIANAISLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_MARIANAISLANDS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_MARIANAISLANDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_MARIANAISLANDS.IsDerivedStyle = True
        Me.MetroSetCheckBox_MARIANAISLANDS.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_MARIANAISLANDS.Name = "MetroSetCheckBox_MARIANAISLANDS"
        Me.MetroSetCheckBox_MARIANAISLANDS.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_MARIANAISLANDS.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_MARIANAISLANDS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_MARIANAISLANDS.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_MARIANAISLANDS.TabIndex = 1304
        Me.MetroSetCheckBox_MARIANAISLANDS.TabStop = False
        Me.MetroSetCheckBox_MARIANAISLANDS.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_MARIANAISLANDS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_MARIANAISLANDS, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_MARIANAISLANDS.BackgroundImage = My.Resources.Resources.MODULE_MARIANAISLANDS
        Me.Button_MARIANAISLANDS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_MARIANAISLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MARIANAISLANDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MARIANAISLANDS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MARIANAISLANDS.ForeColor = System.Drawing.Color.Black
        Me.Button_MARIANAISLANDS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MARIANAISLANDS.Location = New System.Drawing.Point(4, 4)
        Me.Button_MARIANAISLANDS.Name = "Button_MARIANAISLANDS"
        Me.Button_MARIANAISLANDS.Size = New System.Drawing.Size(190, 282)
        Me.Button_MARIANAISLANDS.TabIndex = 1484
        Me.Button_MARIANAISLANDS.TabStop = False
        Me.Button_MARIANAISLANDS.Tag = "MODULE"
        Me.Button_MARIANAISLANDS.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_MARIANAISLANDS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MARIANAISLANDS, "DCS: Mariana Islands (Modern) Theater")
        Me.Button_MARIANAISLANDS.UseVisualStyleBackColor = True
        Me.Panel_TRN_FALKLANDS.Controls.Add(Me.MetroSetCheckBox_FALKLANDS)
        Me.Panel_TRN_FALKLANDS.Controls.Add(Me.Button_INSTALL_FALKLANDS)
        Me.Panel_TRN_FALKLANDS.Controls.Add(Me.Button_STEAM_FALKLANDS)
        Me.Panel_TRN_FALKLANDS.Controls.Add(Me.Button_UNINSTALL_FALKLANDS)
        Me.Panel_TRN_FALKLANDS.Controls.Add(Me.Button_SHOP_FALKLANDS)
        Me.Panel_TRN_FALKLANDS.Controls.Add(Me.Button_MANUAL_FALKLANDS)
        Me.Panel_TRN_FALKLANDS.Controls.Add(Me.Button_FALKLANDS)
        Me.Panel_TRN_FALKLANDS.Location = New System.Drawing.Point(204, 295)
        Me.Panel_TRN_FALKLANDS.Name = "Panel_TRN_FALKLANDS"
        Me.Panel_TRN_FALKLANDS.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRN_FALKLANDS.TabIndex = 1496
        Me.Panel_TRN_FALKLANDS.Tag = "DCS, RazBAM, Digital"
        Me.MetroSetCheckBox_FALKLANDS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_FALKLANDS.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_FALKLANDS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_FALKLANDS.Checked = False
        Me.MetroSetCheckBox_FALKLANDS.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_FALKLANDS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_FALKLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_FALKLANDS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_FALKLANDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_FALKLANDS.IsDerivedStyle = True
        Me.MetroSetCheckBox_FALKLANDS.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_FALKLANDS.Name = "MetroSetCheckBox_FALKLANDS"
        Me.MetroSetCheckBox_FALKLANDS.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_FALKLANDS.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_FALKLANDS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_FALKLANDS.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_FALKLANDS.TabIndex = 1306
        Me.MetroSetCheckBox_FALKLANDS.TabStop = False
        Me.MetroSetCheckBox_FALKLANDS.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_FALKLANDS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_FALKLANDS, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_INSTALL_FALKLANDS.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_FALKLANDS.BackgroundImage = CType(resources.GetObject("Button_INSTALL_FALKLANDS.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_FALKLANDS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_FALKLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_FALKLANDS.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_FALKLANDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_FALKLANDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_FALKLANDS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_FALKLANDS.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_FALKLANDS.Name = "Button_INSTALL_FALKLANDS"
        Me.Button_INSTALL_FALKLANDS.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_FALKLANDS.TabIndex = 1311
        Me.Button_INSTALL_FALKLANDS.TabStop = False
        Me.Button_INSTALL_FALKLANDS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_FALKLANDS, "Install Module")
        Me.Button_INSTALL_FALKLANDS.UseVisualStyleBackColor = False
        Me.Button_STEAM_FALKLANDS.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_FALKLANDS.BackgroundImage = CType(resources.GetObject("Button_STEAM_FALKLANDS.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_FALKLANDS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_FALKLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_FALKLANDS.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FALKLANDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_FALKLANDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FALKLANDS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_FALKLANDS.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_FALKLANDS.Name = "Button_STEAM_FALKLANDS"
        Me.Button_STEAM_FALKLANDS.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_FALKLANDS.TabIndex = 1322
        Me.Button_STEAM_FALKLANDS.TabStop = False
        Me.Button_STEAM_FALKLANDS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FALKLANDS, "Module Steam Shop Page")
        Me.Button_STEAM_FALKLANDS.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_FALKLANDS.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_FALKLANDS.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_FALKLANDS.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_FALKLANDS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_FALKLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_FALKLANDS.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_FALKLANDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_FALKLANDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_FALKLANDS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_FALKLANDS.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_FALKLANDS.Name = "Button_UNINSTALL_FALKLANDS"
        Me.Button_UNINSTALL_FALKLANDS.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_FALKLANDS.TabIndex = 1312
        Me.Button_UNINSTALL_FALKLANDS.TabStop = False
        Me.Button_UNINSTALL_FALKLANDS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_FALKLANDS, "Uninstall Module")
        Me.Button_UNINSTALL_FALKLANDS.UseVisualStyleBackColor = False
        Me.Button_SHOP_FALKLANDS.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_FALKLANDS.BackgroundImage = CType(resources.GetObject("Button_SHOP_FALKLANDS.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_FALKLANDS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_FALKLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_FALKLANDS.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_FALKLANDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_FALKLANDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_FALKLANDS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_FALKLANDS.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_FALKLANDS.Name = "Button_SHOP_FALKLANDS"
        Me.Button_SHOP_FALKLANDS.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_FALKLANDS.TabIndex = 1314
        Me.Button_SHOP_FALKLANDS.TabStop = False
        Me.Button_SHOP_FALKLANDS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_FALKLANDS, "Module ED E-Shop Page")
        Me.Button_SHOP_FALKLANDS.UseVisualStyleBackColor = False
        Me.Button_MANUAL_FALKLANDS.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_FALKLANDS.BackgroundImage = CType(resources.GetObject("Button_MANUAL_FALKLANDS.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_FALKLANDS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_FALKLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_FALKLANDS.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_FALKLANDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_FALKLANDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_FALKLANDS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_FALKLANDS.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_FALKLANDS.Name = "Button_MANUAL_FALKLANDS"
        Me.Button_MANUAL_FALKLANDS.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_FALKLANDS.TabIndex = 1313
        Me.Button_MANUAL_FALKLANDS.TabStop = False
        Me.Button_MANUAL_FALKLANDS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_FALKLANDS, "Module Manuals")
        Me.Button_MANUAL_FALKLANDS.UseVisualStyleBackColor = False
        Me.Button_FALKLANDS.BackgroundImage = My.Resources.Resources.MODULE_FALKLANDS
        Me.Button_FALKLANDS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_FALKLANDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_FALKLANDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_FALKLANDS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_FALKLANDS.ForeColor = System.Drawing.Color.Black
        Me.Button_FALKLANDS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_FALKLANDS.Location = New System.Drawing.Point(4, 4)
        Me.Button_FALKLANDS.Name = "Button_FALKLANDS"
        Me.Button_FALKLANDS.Size = New System.Drawing.Size(190, 282)
        Me.Button_FALKLANDS.TabIndex = 1483
        Me.Button_FALKLANDS.TabStop = False
        Me.Button_FALKLANDS.Tag = "MODULE"
        Me.Button_FALKLANDS.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_FALKLANDS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_FALKLANDS, "DCS: South Atlantic / Falklands Theater")
        Me.Button_FALKLANDS.UseVisualStyleBackColor = True
        Me.Panel_TRN_SINAI.Controls.Add(Me.MetroSetCheckBox_SINAI)
        Me.Panel_TRN_SINAI.Controls.Add(Me.Button_INSTALL_SINAI)
        Me.Panel_TRN_SINAI.Controls.Add(Me.Button_UNINSTALL_SINAI)
        Me.Panel_TRN_SINAI.Controls.Add(Me.Button_MANUAL_SINAI)
        Me.Panel_TRN_SINAI.Controls.Add(Me.Button_SHOP_SINAI)
        Me.Panel_TRN_SINAI.Controls.Add(Me.Button_STEAM_SINAI)
        Me.Panel_TRN_SINAI.Controls.Add(Me.Button_SINAI)
        Me.Panel_TRN_SINAI.Location = New System.Drawing.Point(405, 295)
        Me.Panel_TRN_SINAI.Name = "Panel_TRN_SINAI"
        Me.Panel_TRN_SINAI.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRN_SINAI.TabIndex = 1498
        Me.Panel_TRN_SINAI.Tag = "DCS, ONRETECH, DIGITAL"
        Me.MetroSetCheckBox_SINAI.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_SINAI.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_SINAI.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_SINAI.Checked = False
        Me.MetroSetCheckBox_SINAI.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_SINAI.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_SINAI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_SINAI.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_SINAI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_SINAI.IsDerivedStyle = True
        Me.MetroSetCheckBox_SINAI.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_SINAI.Name = "MetroSetCheckBox_SINAI"
        Me.MetroSetCheckBox_SINAI.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_SINAI.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_SINAI.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_SINAI.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_SINAI.TabIndex = 1275
        Me.MetroSetCheckBox_SINAI.TabStop = False
        Me.MetroSetCheckBox_SINAI.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_SINAI.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_SINAI, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_INSTALL_SINAI.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_SINAI.BackgroundImage = CType(resources.GetObject("Button_INSTALL_SINAI.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_SINAI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_SINAI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_SINAI.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_SINAI.FlatStyle = System.Windows.Forms.FlatStyle.Flat

    End Sub

End Class
