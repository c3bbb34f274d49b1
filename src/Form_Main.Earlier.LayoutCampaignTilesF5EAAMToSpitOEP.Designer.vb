Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F5E_AAM, "Install Module")
        Me.Button_INSTALL_CPN_F5E_AAM.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_CPN_F5E_AAM.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F5E_AAM.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F5E_AAM.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F5E_AAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F5E_AAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F5E_AAM.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F5E_AAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F5E_AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F5E_AAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F5E_AAM.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F5E_AAM.Name = "Button_UNINSTALL_CPN_F5E_AAM"
        Me.Button_UNINSTALL_CPN_F5E_AAM.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F5E_AAM.TabIndex = 1325
        Me.Button_UNINSTALL_CPN_F5E_AAM.TabStop = False
        Me.Button_UNINSTALL_CPN_F5E_AAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F5E_AAM, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F5E_AAM.UseVisualStyleBackColor = False
        Me.Button_MANUAL_CPN_F5E_AAM.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F5E_AAM.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F5E_AAM.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F5E_AAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F5E_AAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F5E_AAM.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F5E_AAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F5E_AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F5E_AAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F5E_AAM.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F5E_AAM.Name = "Button_MANUAL_CPN_F5E_AAM"
        Me.Button_MANUAL_CPN_F5E_AAM.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F5E_AAM.TabIndex = 1326
        Me.Button_MANUAL_CPN_F5E_AAM.TabStop = False
        Me.Button_MANUAL_CPN_F5E_AAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F5E_AAM, "Module Manuals")
        Me.Button_MANUAL_CPN_F5E_AAM.UseVisualStyleBackColor = False
        Me.Button_SHOP_CPN_F5E_AAM.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F5E_AAM.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F5E_AAM.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F5E_AAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F5E_AAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F5E_AAM.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F5E_AAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F5E_AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F5E_AAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F5E_AAM.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F5E_AAM.Name = "Button_SHOP_CPN_F5E_AAM"
        Me.Button_SHOP_CPN_F5E_AAM.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F5E_AAM.TabIndex = 1327
        Me.Button_SHOP_CPN_F5E_AAM.TabStop = False
        Me.Button_SHOP_CPN_F5E_AAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F5E_AAM, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F5E_AAM.UseVisualStyleBackColor = False
        Me.MetroSetCheckBox_CPN_F5E_AAM.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F5E_AAM.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F5E_AAM.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F5E_AAM.Checked = False
        Me.MetroSetCheckBox_CPN_F5E_AAM.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F5E_AAM.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F5E_AAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F5E_AAM.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F5E_AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F5E_AAM.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F5E_AAM.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F5E_AAM.Name = "MetroSetCheckBox_CPN_F5E_AAM"
        Me.MetroSetCheckBox_CPN_F5E_AAM.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F5E_AAM.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F5E_AAM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F5E_AAM.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F5E_AAM.TabIndex = 1323
        Me.MetroSetCheckBox_CPN_F5E_AAM.TabStop = False
        Me.MetroSetCheckBox_CPN_F5E_AAM.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F5E_AAM.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F5E_AAM, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_STEAM_F5E_AGA.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_F5E_AGA.BackgroundImage = CType(resources.GetObject("Button_STEAM_F5E_AGA.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_F5E_AGA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_F5E_AGA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_F5E_AGA.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F5E_AGA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_F5E_AGA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F5E_AGA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_F5E_AGA.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_F5E_AGA.Name = "Button_STEAM_F5E_AGA"
        Me.Button_STEAM_F5E_AGA.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_F5E_AGA.TabIndex = 1617
        Me.Button_STEAM_F5E_AGA.TabStop = False
        Me.Button_STEAM_F5E_AGA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F5E_AGA, "Module Steam Shop Page")
        Me.Button_STEAM_F5E_AGA.UseVisualStyleBackColor = False
        Me.Button_CPN_F5E_AAM.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F5E_AAM.BackgroundImage = My.Resources.Resources.MODULE_CPN_F5E3_AAM
        Me.Button_CPN_F5E_AAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F5E_AAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F5E_AAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F5E_AAM.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F5E_AAM.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F5E_AAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F5E_AAM.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F5E_AAM.Name = "Button_CPN_F5E_AAM"
        Me.Button_CPN_F5E_AAM.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F5E_AAM.TabIndex = 1707
        Me.Button_CPN_F5E_AAM.TabStop = False
        Me.Button_CPN_F5E_AAM.Tag = "MODULE"
        Me.Button_CPN_F5E_AAM.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F5E_AAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F5E_AAM, "DCS: Aggressors Advanced (F-5E) Campaign")
        Me.Button_CPN_F5E_AAM.UseVisualStyleBackColor = False
        Me.Panel_CPN_UH1H_ARGO.Controls.Add(Me.Button_INSTALL_CPN_UH1H_ARG)
        Me.Panel_CPN_UH1H_ARGO.Controls.Add(Me.Button_UNINSTALL_CPN_UH1H_ARG)
        Me.Panel_CPN_UH1H_ARGO.Controls.Add(Me.Button_MANUAL_CPN_UH1H_ARG)
        Me.Panel_CPN_UH1H_ARGO.Controls.Add(Me.Button_SHOP_CPN_UH1H_ARG)
        Me.Panel_CPN_UH1H_ARGO.Controls.Add(Me.MetroSetCheckBox_CPN_UH1H_ARG)
        Me.Panel_CPN_UH1H_ARGO.Controls.Add(Me.Button_STEAM_UH1H_ARGO)
        Me.Panel_CPN_UH1H_ARGO.Controls.Add(Me.Button_CPN_UH1H_ARG)
        Me.Panel_CPN_UH1H_ARGO.Location = New System.Drawing.Point(405, 587)
        Me.Panel_CPN_UH1H_ARGO.Name = "Panel_CPN_UH1H_ARGO"
        Me.Panel_CPN_UH1H_ARGO.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_UH1H_ARGO.TabIndex = 1787
        Me.Panel_CPN_UH1H_ARGO.Tag = "DCS, UH1H, CAUCASUS, 373VFS, Digital"
        Me.Button_INSTALL_CPN_UH1H_ARG.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_UH1H_ARG.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_UH1H_ARG.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_UH1H_ARG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_UH1H_ARG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_UH1H_ARG.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_UH1H_ARG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_UH1H_ARG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_UH1H_ARG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_UH1H_ARG.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_UH1H_ARG.Name = "Button_INSTALL_CPN_UH1H_ARG"
        Me.Button_INSTALL_CPN_UH1H_ARG.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_UH1H_ARG.TabIndex = 1330
        Me.Button_INSTALL_CPN_UH1H_ARG.TabStop = False
        Me.Button_INSTALL_CPN_UH1H_ARG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_UH1H_ARG, "Install Module")
        Me.Button_INSTALL_CPN_UH1H_ARG.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_CPN_UH1H_ARG.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_UH1H_ARG.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_UH1H_ARG.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_UH1H_ARG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_UH1H_ARG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_UH1H_ARG.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_UH1H_ARG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_UH1H_ARG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_UH1H_ARG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_UH1H_ARG.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_UH1H_ARG.Name = "Button_UNINSTALL_CPN_UH1H_ARG"
        Me.Button_UNINSTALL_CPN_UH1H_ARG.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_UH1H_ARG.TabIndex = 1331
        Me.Button_UNINSTALL_CPN_UH1H_ARG.TabStop = False
        Me.Button_UNINSTALL_CPN_UH1H_ARG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_UH1H_ARG, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_UH1H_ARG.UseVisualStyleBackColor = False
        Me.Button_MANUAL_CPN_UH1H_ARG.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_UH1H_ARG.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_UH1H_ARG.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_UH1H_ARG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_UH1H_ARG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_UH1H_ARG.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_UH1H_ARG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_UH1H_ARG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_UH1H_ARG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_UH1H_ARG.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_UH1H_ARG.Name = "Button_MANUAL_CPN_UH1H_ARG"
        Me.Button_MANUAL_CPN_UH1H_ARG.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_UH1H_ARG.TabIndex = 1332
        Me.Button_MANUAL_CPN_UH1H_ARG.TabStop = False
        Me.Button_MANUAL_CPN_UH1H_ARG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_UH1H_ARG, "Module Manuals")
        Me.Button_MANUAL_CPN_UH1H_ARG.UseVisualStyleBackColor = False
        Me.Button_SHOP_CPN_UH1H_ARG.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_UH1H_ARG.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_UH1H_ARG.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_UH1H_ARG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_UH1H_ARG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_UH1H_ARG.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_UH1H_ARG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_UH1H_ARG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_UH1H_ARG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_UH1H_ARG.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_UH1H_ARG.Name = "Button_SHOP_CPN_UH1H_ARG"
        Me.Button_SHOP_CPN_UH1H_ARG.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_UH1H_ARG.TabIndex = 1333
        Me.Button_SHOP_CPN_UH1H_ARG.TabStop = False
        Me.Button_SHOP_CPN_UH1H_ARG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_UH1H_ARG, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_UH1H_ARG.UseVisualStyleBackColor = False
        Me.MetroSetCheckBox_CPN_UH1H_ARG.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_UH1H_ARG.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_UH1H_ARG.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_UH1H_ARG.Checked = False
        Me.MetroSetCheckBox_CPN_UH1H_ARG.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_UH1H_ARG.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_UH1H_ARG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_UH1H_ARG.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_UH1H_ARG.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_UH1H_ARG.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_UH1H_ARG.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_UH1H_ARG.Name = "MetroSetCheckBox_CPN_UH1H_ARG"
        Me.MetroSetCheckBox_CPN_UH1H_ARG.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_UH1H_ARG.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_UH1H_ARG.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_UH1H_ARG.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_UH1H_ARG.TabIndex = 1329
        Me.MetroSetCheckBox_CPN_UH1H_ARG.TabStop = False
        Me.MetroSetCheckBox_CPN_UH1H_ARG.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_UH1H_ARG.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_UH1H_ARG, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_STEAM_UH1H_ARGO.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_UH1H_ARGO.BackgroundImage = CType(resources.GetObject("Button_STEAM_UH1H_ARGO.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_UH1H_ARGO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_UH1H_ARGO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_UH1H_ARGO.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_UH1H_ARGO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_UH1H_ARGO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_UH1H_ARGO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_UH1H_ARGO.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_UH1H_ARGO.Name = "Button_STEAM_UH1H_ARGO"
        Me.Button_STEAM_UH1H_ARGO.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_UH1H_ARGO.TabIndex = 1618
        Me.Button_STEAM_UH1H_ARGO.TabStop = False
        Me.Button_STEAM_UH1H_ARGO.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_UH1H_ARGO, "Module Steam Shop Page")
        Me.Button_STEAM_UH1H_ARGO.UseVisualStyleBackColor = False
        Me.Button_CPN_UH1H_ARG.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_UH1H_ARG.BackgroundImage = My.Resources.Resources.MODULE_CPN_UH1H_ARG
        Me.Button_CPN_UH1H_ARG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_UH1H_ARG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_UH1H_ARG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_UH1H_ARG.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_UH1H_ARG.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_UH1H_ARG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_UH1H_ARG.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_UH1H_ARG.Name = "Button_CPN_UH1H_ARG"
        Me.Button_CPN_UH1H_ARG.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_UH1H_ARG.TabIndex = 1708
        Me.Button_CPN_UH1H_ARG.TabStop = False
        Me.Button_CPN_UH1H_ARG.Tag = "MODULE"
        Me.Button_CPN_UH1H_ARG.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_UH1H_ARG.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_UH1H_ARG, "DCS: Argo (UH-1H) Campaign")
        Me.Button_CPN_UH1H_ARG.UseVisualStyleBackColor = False
        Me.Panel_CPN_MI8_TOF.Controls.Add(Me.Button_INSTALL_CPN_MI8_TOF)
        Me.Panel_CPN_MI8_TOF.Controls.Add(Me.Button_UNINSTALL_CPN_MI8_TOF)
        Me.Panel_CPN_MI8_TOF.Controls.Add(Me.Button_MANUAL_CPN_MI8_TOF)
        Me.Panel_CPN_MI8_TOF.Controls.Add(Me.Button_SHOP_CPN_MI8_TOF)
        Me.Panel_CPN_MI8_TOF.Controls.Add(Me.MetroSetCheckBox_CPN_MI8_TOF)
        Me.Panel_CPN_MI8_TOF.Controls.Add(Me.Button_STEAM_MI8_TOF)
        Me.Panel_CPN_MI8_TOF.Controls.Add(Me.Button_CPN_MI8_TOF)
        Me.Panel_CPN_MI8_TOF.Location = New System.Drawing.Point(606, 587)
        Me.Panel_CPN_MI8_TOF.Name = "Panel_CPN_MI8_TOF"
        Me.Panel_CPN_MI8_TOF.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_MI8_TOF.TabIndex = 1786
        Me.Panel_CPN_MI8_TOF.Tag = "DCS, MI8MTV2, CAUCASUS, DK, PostWar"
        Me.Button_INSTALL_CPN_MI8_TOF.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_MI8_TOF.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_MI8_TOF.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_MI8_TOF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_MI8_TOF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_MI8_TOF.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_MI8_TOF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_MI8_TOF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_MI8_TOF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_MI8_TOF.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_MI8_TOF.Name = "Button_INSTALL_CPN_MI8_TOF"
        Me.Button_INSTALL_CPN_MI8_TOF.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_MI8_TOF.TabIndex = 1336
        Me.Button_INSTALL_CPN_MI8_TOF.TabStop = False
        Me.Button_INSTALL_CPN_MI8_TOF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_MI8_TOF, "Install Module")
        Me.Button_INSTALL_CPN_MI8_TOF.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_CPN_MI8_TOF.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_MI8_TOF.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_MI8_TOF.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_MI8_TOF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_MI8_TOF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_MI8_TOF.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_MI8_TOF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_MI8_TOF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_MI8_TOF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_MI8_TOF.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_MI8_TOF.Name = "Button_UNINSTALL_CPN_MI8_TOF"
        Me.Button_UNINSTALL_CPN_MI8_TOF.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_MI8_TOF.TabIndex = 1337
        Me.Button_UNINSTALL_CPN_MI8_TOF.TabStop = False
        Me.Button_UNINSTALL_CPN_MI8_TOF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_MI8_TOF, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_MI8_TOF.UseVisualStyleBackColor = False
        Me.Button_MANUAL_CPN_MI8_TOF.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_MI8_TOF.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_MI8_TOF.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_MI8_TOF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_MI8_TOF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_MI8_TOF.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_MI8_TOF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_MI8_TOF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_MI8_TOF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_MI8_TOF.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_MI8_TOF.Name = "Button_MANUAL_CPN_MI8_TOF"
        Me.Button_MANUAL_CPN_MI8_TOF.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_MI8_TOF.TabIndex = 1338
        Me.Button_MANUAL_CPN_MI8_TOF.TabStop = False
        Me.Button_MANUAL_CPN_MI8_TOF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_MI8_TOF, "Module Manuals")
        Me.Button_MANUAL_CPN_MI8_TOF.UseVisualStyleBackColor = False
        Me.Button_SHOP_CPN_MI8_TOF.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_MI8_TOF.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_MI8_TOF.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_MI8_TOF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_MI8_TOF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_MI8_TOF.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_MI8_TOF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_MI8_TOF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_MI8_TOF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_MI8_TOF.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_MI8_TOF.Name = "Button_SHOP_CPN_MI8_TOF"
        Me.Button_SHOP_CPN_MI8_TOF.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_MI8_TOF.TabIndex = 1339
        Me.Button_SHOP_CPN_MI8_TOF.TabStop = False
        Me.Button_SHOP_CPN_MI8_TOF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_MI8_TOF, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_MI8_TOF.UseVisualStyleBackColor = False
        Me.MetroSetCheckBox_CPN_MI8_TOF.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_MI8_TOF.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_MI8_TOF.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MI8_TOF.Checked = False
        Me.MetroSetCheckBox_CPN_MI8_TOF.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MI8_TOF.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_MI8_TOF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_MI8_TOF.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MI8_TOF.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_MI8_TOF.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_MI8_TOF.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_MI8_TOF.Name = "MetroSetCheckBox_CPN_MI8_TOF"
        Me.MetroSetCheckBox_CPN_MI8_TOF.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_MI8_TOF.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_MI8_TOF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_MI8_TOF.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_MI8_TOF.TabIndex = 1335
        Me.MetroSetCheckBox_CPN_MI8_TOF.TabStop = False
        Me.MetroSetCheckBox_CPN_MI8_TOF.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_MI8_TOF.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_MI8_TOF, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_STEAM_MI8_TOF.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MI8_TOF.BackgroundImage = CType(resources.GetObject("Button_STEAM_MI8_TOF.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MI8_TOF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_MI8_TOF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MI8_TOF.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MI8_TOF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MI8_TOF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MI8_TOF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MI8_TOF.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_MI8_TOF.Name = "Button_STEAM_MI8_TOF"
        Me.Button_STEAM_MI8_TOF.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MI8_TOF.TabIndex = 1619
        Me.Button_STEAM_MI8_TOF.TabStop = False
        Me.Button_STEAM_MI8_TOF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MI8_TOF, "Module Steam Shop Page")
        Me.Button_STEAM_MI8_TOF.UseVisualStyleBackColor = False
        Me.Button_CPN_MI8_TOF.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_MI8_TOF.BackgroundImage = My.Resources.Resources.MODULE_CPN_MI8M_TOF
        Me.Button_CPN_MI8_TOF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_MI8_TOF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_MI8_TOF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_MI8_TOF.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_MI8_TOF.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_MI8_TOF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_MI8_TOF.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_MI8_TOF.Name = "Button_CPN_MI8_TOF"
        Me.Button_CPN_MI8_TOF.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_MI8_TOF.TabIndex = 1709
        Me.Button_CPN_MI8_TOF.TabStop = False
        Me.Button_CPN_MI8_TOF.Tag = "MODULE"
        Me.Button_CPN_MI8_TOF.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_MI8_TOF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_MI8_TOF, "DCS: The Oilfield (MI-8MTV2) Campaign")
        Me.Button_CPN_MI8_TOF.UseVisualStyleBackColor = False
        Me.Panel_CPN_A10C_TTQ.Controls.Add(Me.Button_INSTALL_CPN_A10C_TTQ)
        Me.Panel_CPN_A10C_TTQ.Controls.Add(Me.Button_UNINSTALL_CPN_A10C_TTQ)
        Me.Panel_CPN_A10C_TTQ.Controls.Add(Me.Button_MANUAL_CPN_A10C_TTQ)
        Me.Panel_CPN_A10C_TTQ.Controls.Add(Me.Button_SHOP_CPN_A10C_TTQ)
        Me.Panel_CPN_A10C_TTQ.Controls.Add(Me.MetroSetCheckBox_CPN_A10C_TTQ)
        Me.Panel_CPN_A10C_TTQ.Controls.Add(Me.Button_STEAM_A10C_TTQ)
        Me.Panel_CPN_A10C_TTQ.Controls.Add(Me.Button_CPN_A10C_TTQ)
        Me.Panel_CPN_A10C_TTQ.Location = New System.Drawing.Point(807, 587)
        Me.Panel_CPN_A10C_TTQ.Name = "Panel_CPN_A10C_TTQ"
        Me.Panel_CPN_A10C_TTQ.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_A10C_TTQ.TabIndex = 1785
        Me.Panel_CPN_A10C_TTQ.Tag = "DCS, A10C, NTTR, MapleFlag, Digital"
        Me.Button_INSTALL_CPN_A10C_TTQ.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_A10C_TTQ.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_A10C_TTQ.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_A10C_TTQ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_A10C_TTQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_A10C_TTQ.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_A10C_TTQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_A10C_TTQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_A10C_TTQ.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_A10C_TTQ.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_A10C_TTQ.Name = "Button_INSTALL_CPN_A10C_TTQ"
        Me.Button_INSTALL_CPN_A10C_TTQ.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_A10C_TTQ.TabIndex = 1342
        Me.Button_INSTALL_CPN_A10C_TTQ.TabStop = False
        Me.Button_INSTALL_CPN_A10C_TTQ.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_A10C_TTQ, "Install Module")
        Me.Button_INSTALL_CPN_A10C_TTQ.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_CPN_A10C_TTQ.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_A10C_TTQ.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_A10C_TTQ.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_A10C_TTQ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_A10C_TTQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_A10C_TTQ.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_A10C_TTQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_A10C_TTQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_A10C_TTQ.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_A10C_TTQ.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_A10C_TTQ.Name = "Button_UNINSTALL_CPN_A10C_TTQ"
        Me.Button_UNINSTALL_CPN_A10C_TTQ.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_A10C_TTQ.TabIndex = 1343
        Me.Button_UNINSTALL_CPN_A10C_TTQ.TabStop = False
        Me.Button_UNINSTALL_CPN_A10C_TTQ.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_A10C_TTQ, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_A10C_TTQ.UseVisualStyleBackColor = False
        Me.Button_MANUAL_CPN_A10C_TTQ.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_A10C_TTQ.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_A10C_TTQ.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_A10C_TTQ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_A10C_TTQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_A10C_TTQ.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_A10C_TTQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_A10C_TTQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_A10C_TTQ.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_A10C_TTQ.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_A10C_TTQ.Name = "Button_MANUAL_CPN_A10C_TTQ"
        Me.Button_MANUAL_CPN_A10C_TTQ.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_A10C_TTQ.TabIndex = 1344
        Me.Button_MANUAL_CPN_A10C_TTQ.TabStop = False
        Me.Button_MANUAL_CPN_A10C_TTQ.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_A10C_TTQ, "Module Manuals")
        Me.Button_MANUAL_CPN_A10C_TTQ.UseVisualStyleBackColor = False
        Me.Button_SHOP_CPN_A10C_TTQ.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_A10C_TTQ.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_A10C_TTQ.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_A10C_TTQ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_A10C_TTQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_A10C_TTQ.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_A10C_TTQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_A10C_TTQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_A10C_TTQ.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_A10C_TTQ.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_A10C_TTQ.Name = "Button_SHOP_CPN_A10C_TTQ"
        Me.Button_SHOP_CPN_A10C_TTQ.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_A10C_TTQ.TabIndex = 1345
        Me.Button_SHOP_CPN_A10C_TTQ.TabStop = False
        Me.Button_SHOP_CPN_A10C_TTQ.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_A10C_TTQ, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_A10C_TTQ.UseVisualStyleBackColor = False
        Me.MetroSetCheckBox_CPN_A10C_TTQ.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_A10C_TTQ.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_A10C_TTQ.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_TTQ.Checked = False
        Me.MetroSetCheckBox_CPN_A10C_TTQ.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_TTQ.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_A10C_TTQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_A10C_TTQ.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_A10C_TTQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_A10C_TTQ.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_A10C_TTQ.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_A10C_TTQ.Name = "MetroSetCheckBox_CPN_A10C_TTQ"
        Me.MetroSetCheckBox_CPN_A10C_TTQ.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_A10C_TTQ.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_A10C_TTQ.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_A10C_TTQ.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_A10C_TTQ.TabIndex = 1341
        Me.MetroSetCheckBox_CPN_A10C_TTQ.TabStop = False
        Me.MetroSetCheckBox_CPN_A10C_TTQ.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_A10C_TTQ.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_A10C_TTQ, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_STEAM_A10C_TTQ.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_A10C_TTQ.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10C_TTQ.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_A10C_TTQ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_A10C_TTQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_A10C_TTQ.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_A10C_TTQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_A10C_TTQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_A10C_TTQ.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_A10C_TTQ.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_A10C_TTQ.Name = "Button_STEAM_A10C_TTQ"
        Me.Button_STEAM_A10C_TTQ.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_A10C_TTQ.TabIndex = 1620
        Me.Button_STEAM_A10C_TTQ.TabStop = False
        Me.Button_STEAM_A10C_TTQ.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_A10C_TTQ, "Module Steam Shop Page")
        Me.Button_STEAM_A10C_TTQ.UseVisualStyleBackColor = False
        Me.Button_CPN_A10C_TTQ.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_A10C_TTQ.BackgroundImage = My.Resources.Resources.MODULE_CPN_A10C_TTQ
        Me.Button_CPN_A10C_TTQ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_A10C_TTQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_A10C_TTQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_A10C_TTQ.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_A10C_TTQ.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_A10C_TTQ.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_A10C_TTQ.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_A10C_TTQ.Name = "Button_CPN_A10C_TTQ"
        Me.Button_CPN_A10C_TTQ.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_A10C_TTQ.TabIndex = 1710
        Me.Button_CPN_A10C_TTQ.TabStop = False
        Me.Button_CPN_A10C_TTQ.Tag = "MODULE"
        Me.Button_CPN_A10C_TTQ.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_A10C_TTQ.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_A10C_TTQ, "DCS: Tactical Training Qualification (A-10C) Campaign")
        Me.Button_CPN_A10C_TTQ.UseVisualStyleBackColor = False
        Me.Panel_CPN_SPIT_OEP.Controls.Add(Me.Button_INSTALL_CPN_SPIT_OEP)
        Me.Panel_CPN_SPIT_OEP.Controls.Add(Me.Button_UNINSTALL_CPN_SPIT_OEP)
        Me.Panel_CPN_SPIT_OEP.Controls.Add(Me.Button_MANUAL_CPN_SPIT_OEP)
        Me.Panel_CPN_SPIT_OEP.Controls.Add(Me.Button_SHOP_CPN_SPIT_OEP)
        Me.Panel_CPN_SPIT_OEP.Controls.Add(Me.MetroSetCheckBox_CPN_SPIT_OEP)
        Me.Panel_CPN_SPIT_OEP.Controls.Add(Me.Button_STEAM_SPIT_OEP)
        Me.Panel_CPN_SPIT_OEP.Controls.Add(Me.Button_CPN_SPIT_OEP)
        Me.Panel_CPN_SPIT_OEP.Location = New System.Drawing.Point(1008, 587)
        Me.Panel_CPN_SPIT_OEP.Name = "Panel_CPN_SPIT_OEP"
        Me.Panel_CPN_SPIT_OEP.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_SPIT_OEP.TabIndex = 1784
        Me.Panel_CPN_SPIT_OEP.Tag = "DCS, SPIT, NORMANDY, BW, WW2"
        Me.Button_INSTALL_CPN_SPIT_OEP.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_SPIT_OEP.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_SPIT_OEP.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_SPIT_OEP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_SPIT_OEP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_SPIT_OEP.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_SPIT_OEP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_SPIT_OEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_SPIT_OEP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_SPIT_OEP.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_SPIT_OEP.Name = "Button_INSTALL_CPN_SPIT_OEP"
        Me.Button_INSTALL_CPN_SPIT_OEP.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_SPIT_OEP.TabIndex = 1348
        Me.Button_INSTALL_CPN_SPIT_OEP.TabStop = False
        Me.Button_INSTALL_CPN_SPIT_OEP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_SPIT_OEP, "Install Module")
        Me.Button_INSTALL_CPN_SPIT_OEP.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_CPN_SPIT_OEP.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_SPIT_OEP.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_SPIT_OEP.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_SPIT_OEP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_SPIT_OEP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_SPIT_OEP.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_SPIT_OEP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_SPIT_OEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_SPIT_OEP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_SPIT_OEP.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_SPIT_OEP.Name = "Button_UNINSTALL_CPN_SPIT_OEP"
        Me.Button_UNINSTALL_CPN_SPIT_OEP.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_SPIT_OEP.TabIndex = 1349
        Me.Button_UNINSTALL_CPN_SPIT_OEP.TabStop = False
        Me.Button_UNINSTALL_CPN_SPIT_OEP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_SPIT_OEP, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_SPIT_OEP.UseVisualStyleBackColor = False
        Me.Button_MANUAL_CPN_SPIT_OEP.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_SPIT_OEP.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_SPIT_OEP.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_SPIT_OEP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_SPIT_OEP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_SPIT_OEP.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_SPIT_OEP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_SPIT_OEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_SPIT_OEP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_SPIT_OEP.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_SPIT_OEP.Name = "Button_MANUAL_CPN_SPIT_OEP"
        Me.Button_MANUAL_CPN_SPIT_OEP.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_SPIT_OEP.TabIndex = 1350
        Me.Button_MANUAL_CPN_SPIT_OEP.TabStop = False
        Me.Button_MANUAL_CPN_SPIT_OEP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_SPIT_OEP, "Module Manuals")
        Me.Button_MANUAL_CPN_SPIT_OEP.UseVisualStyleBackColor = False
        Me.Button_SHOP_CPN_SPIT_OEP.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_SPIT_OEP.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_SPIT_OEP.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_SPIT_OEP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_SPIT_OEP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_SPIT_OEP.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_SPIT_OEP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_SPIT_OEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_SPIT_OEP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_SPIT_OEP.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_SPIT_OEP.Name = "Button_SHOP_CPN_SPIT_OEP"
        Me.Button_SHOP_CPN_SPIT_OEP.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_SPIT_OEP.TabIndex = 1351
        Me.Button_SHOP_CPN_SPIT_OEP.TabStop = False
        Me.Button_SHOP_CPN_SPIT_OEP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_SPIT_OEP, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_SPIT_OEP.UseVisualStyleBackColor = False
        Me.MetroSetCheckBox_CPN_SPIT_OEP.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_SPIT_OEP.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_SPIT_OEP.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_SPIT_OEP.Checked = False
        Me.MetroSetCheckBox_CPN_SPIT_OEP.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_SPIT_OEP.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_SPIT_OEP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_SPIT_OEP.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_SPIT_OEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_SPIT_OEP.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_SPIT_OEP.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_SPIT_OEP.Name = "MetroSetCheckBox_CPN_SPIT_OEP"
        Me.MetroSetCheckBox_CPN_SPIT_OEP.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_SPIT_OEP.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_SPIT_OEP.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_SPIT_OEP.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_SPIT_OEP.TabIndex = 1347
        Me.MetroSetCheckBox_CPN_SPIT_OEP.TabStop = False
        Me.MetroSetCheckBox_CPN_SPIT_OEP.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_SPIT_OEP.ThemeName = "MetroLight"
    End Sub
End Class
