Imports System.ComponentModel

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()

        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(Form_Main))
        '
        'Button_INSTALL_MIG21
        '
        Button_INSTALL_MIG21.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_MIG21.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_MIG21.Location = New Point(34, 266)
        Button_INSTALL_MIG21.Name = "Button_INSTALL_MIG21"
        Button_INSTALL_MIG21.Size = New Size(16, 16)
        Button_INSTALL_MIG21.TabIndex = 1352
        Button_INSTALL_MIG21.TabStop = False
        Button_INSTALL_MIG21.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_MIG21, "Install Module")
        Button_INSTALL_MIG21.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_MIG21
        '
        Button_UNINSTALL_MIG21.BackColor = Color.White
        Button_UNINSTALL_MIG21.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_MIG21.BackgroundImage"), Image)
        Button_UNINSTALL_MIG21.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_MIG21.Cursor = Cursors.Hand
        Button_UNINSTALL_MIG21.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_MIG21.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_MIG21.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_MIG21.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_MIG21.Location = New Point(56, 266)
        Button_UNINSTALL_MIG21.Name = "Button_UNINSTALL_MIG21"
        Button_UNINSTALL_MIG21.Size = New Size(16, 16)
        Button_UNINSTALL_MIG21.TabIndex = 1353
        Button_UNINSTALL_MIG21.TabStop = False
        Button_UNINSTALL_MIG21.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_MIG21, "Uninstall Module")
        Button_UNINSTALL_MIG21.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_MIG21
        '
        Button_MANUAL_MIG21.BackColor = Color.White
        Button_MANUAL_MIG21.BackgroundImage = CType(resources.GetObject("Button_MANUAL_MIG21.BackgroundImage"), Image)
        Button_MANUAL_MIG21.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_MIG21.Cursor = Cursors.Hand
        Button_MANUAL_MIG21.FlatAppearance.BorderSize = 0
        Button_MANUAL_MIG21.FlatStyle = FlatStyle.Flat
        Button_MANUAL_MIG21.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_MIG21.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_MIG21.Location = New Point(79, 266)
        Button_MANUAL_MIG21.Name = "Button_MANUAL_MIG21"
        Button_MANUAL_MIG21.Size = New Size(16, 16)
        Button_MANUAL_MIG21.TabIndex = 1354
        Button_MANUAL_MIG21.TabStop = False
        Button_MANUAL_MIG21.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_MIG21, "Module Manuals")
        Button_MANUAL_MIG21.UseVisualStyleBackColor = False
        '
        'Button_SHOP_MIG21
        '
        Button_SHOP_MIG21.BackColor = Color.White
        Button_SHOP_MIG21.BackgroundImage = CType(resources.GetObject("Button_SHOP_MIG21.BackgroundImage"), Image)
        Button_SHOP_MIG21.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_MIG21.Cursor = Cursors.Hand
        Button_SHOP_MIG21.FlatAppearance.BorderSize = 0
        Button_SHOP_MIG21.FlatStyle = FlatStyle.Flat
        Button_SHOP_MIG21.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_MIG21.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_MIG21.Location = New Point(102, 266)
        Button_SHOP_MIG21.Name = "Button_SHOP_MIG21"
        Button_SHOP_MIG21.Size = New Size(16, 16)
        Button_SHOP_MIG21.TabIndex = 1355
        Button_SHOP_MIG21.TabStop = False
        Button_SHOP_MIG21.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_MIG21, "Module ED E-Shop Page")
        Button_SHOP_MIG21.UseVisualStyleBackColor = False
        '
        'Button_STEAM_MIG21
        '
        Button_STEAM_MIG21.BackColor = Color.White
        Button_STEAM_MIG21.BackgroundImage = CType(resources.GetObject("Button_STEAM_MIG21.BackgroundImage"), Image)
        Button_STEAM_MIG21.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_MIG21.Cursor = Cursors.Hand
        Button_STEAM_MIG21.FlatAppearance.BorderSize = 0
        Button_STEAM_MIG21.FlatStyle = FlatStyle.Flat
        Button_STEAM_MIG21.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_MIG21.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_MIG21.Location = New Point(124, 266)
        Button_STEAM_MIG21.Name = "Button_STEAM_MIG21"
        Button_STEAM_MIG21.Size = New Size(16, 16)
        Button_STEAM_MIG21.TabIndex = 1411
        Button_STEAM_MIG21.TabStop = False
        Button_STEAM_MIG21.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_MIG21, "Module Steam Shop Page")
        Button_STEAM_MIG21.UseVisualStyleBackColor = False
        '
        'Button_MIG21
        '
        Button_MIG21.BackColor = SystemColors.Control
        Button_MIG21.BackgroundImage = My.Resources.Resources.MODULE_MIG21_DCS
        Button_MIG21.BackgroundImageLayout = ImageLayout.None
        Button_MIG21.Cursor = Cursors.Hand
        Button_MIG21.FlatStyle = FlatStyle.Flat
        Button_MIG21.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Button_MIG21.ForeColor = Color.Black
        Button_MIG21.ImageAlign = ContentAlignment.MiddleRight
        Button_MIG21.Location = New Point(4, 4)
        Button_MIG21.Name = "Button_MIG21"
        Button_MIG21.Size = New Size(190, 282)
        Button_MIG21.TabIndex = 1523
        Button_MIG21.TabStop = False
        Button_MIG21.Tag = "MODULE"
        Button_MIG21.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_MIG21.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MIG21, "DCS: MiG-21Bis Fishbed")
        Button_MIG21.UseVisualStyleBackColor = False
        '
        'Panel_MIG29
        '
        Panel_MIG29.Controls.Add(MetroSetCheckBox_MIG29)
        Panel_MIG29.Controls.Add(Button_INSTALL_MIG29)
        Panel_MIG29.Controls.Add(Button_UNINSTALL_MIG29)
        Panel_MIG29.Controls.Add(Button_MANUAL_MIG29)
        Panel_MIG29.Controls.Add(Button_STEAM_MIG29)
        Panel_MIG29.Controls.Add(Button_SHOP_MIG29)
        Panel_MIG29.Controls.Add(Button_MIG29)
        Panel_MIG29.Location = New Point(807, 879)
        Panel_MIG29.Name = "Panel_MIG29"
        Panel_MIG29.Size = New Size(195, 286)
        Panel_MIG29.TabIndex = 1533
        Panel_MIG29.Tag = "FC3, Eagle Dynamics, Fighter, PostWar, MAC"
        '
        'MetroSetCheckBox_MIG29
        '
        MetroSetCheckBox_MIG29.BackColor = Color.Transparent
        MetroSetCheckBox_MIG29.BackgroundColor = Color.White
        MetroSetCheckBox_MIG29.BorderColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox_MIG29.Checked = False
        MetroSetCheckBox_MIG29.CheckSignColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox_MIG29.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_MIG29.Cursor = Cursors.Hand
        MetroSetCheckBox_MIG29.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox_MIG29.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_MIG29.IsDerivedStyle = True
        MetroSetCheckBox_MIG29.Location = New Point(11, 266)
        MetroSetCheckBox_MIG29.Name = "MetroSetCheckBox_MIG29"
        MetroSetCheckBox_MIG29.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_MIG29.Size = New Size(17, 16)
        MetroSetCheckBox_MIG29.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_MIG29.StyleManager = StyleManager1
        MetroSetCheckBox_MIG29.TabIndex = 1344
        MetroSetCheckBox_MIG29.TabStop = False
        MetroSetCheckBox_MIG29.ThemeAuthor = "Narwin"
        MetroSetCheckBox_MIG29.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_MIG29, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_MIG29
        '
        Button_INSTALL_MIG29.BackColor = Color.White
        Button_INSTALL_MIG29.BackgroundImage = CType(resources.GetObject("Button_INSTALL_MIG29.BackgroundImage"), Image)
        Button_INSTALL_MIG29.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_MIG29.Cursor = Cursors.Hand
        Button_INSTALL_MIG29.FlatAppearance.BorderSize = 0
        Button_INSTALL_MIG29.FlatStyle = FlatStyle.Flat
        Button_INSTALL_MIG29.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_MIG29.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_MIG29.Location = New Point(34, 266)
        Button_INSTALL_MIG29.Name = "Button_INSTALL_MIG29"
        Button_INSTALL_MIG29.Size = New Size(16, 16)
        Button_INSTALL_MIG29.TabIndex = 1356
        Button_INSTALL_MIG29.TabStop = False
        Button_INSTALL_MIG29.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_MIG29, "Install Module")
        Button_INSTALL_MIG29.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_MIG29
        '
        Button_UNINSTALL_MIG29.BackColor = Color.White
        Button_UNINSTALL_MIG29.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_MIG29.BackgroundImage"), Image)
        Button_UNINSTALL_MIG29.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_MIG29.Cursor = Cursors.Hand
        Button_UNINSTALL_MIG29.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_MIG29.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_MIG29.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_MIG29.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_MIG29.Location = New Point(56, 266)
        Button_UNINSTALL_MIG29.Name = "Button_UNINSTALL_MIG29"
        Button_UNINSTALL_MIG29.Size = New Size(16, 16)
        Button_UNINSTALL_MIG29.TabIndex = 1357
        Button_UNINSTALL_MIG29.TabStop = False
        Button_UNINSTALL_MIG29.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_MIG29, "Uninstall Module")
        Button_UNINSTALL_MIG29.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_MIG29
        '
        Button_MANUAL_MIG29.BackColor = Color.White
        Button_MANUAL_MIG29.BackgroundImage = CType(resources.GetObject("Button_MANUAL_MIG29.BackgroundImage"), Image)
        Button_MANUAL_MIG29.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_MIG29.Cursor = Cursors.Hand
        Button_MANUAL_MIG29.FlatAppearance.BorderSize = 0
        Button_MANUAL_MIG29.FlatStyle = FlatStyle.Flat
        Button_MANUAL_MIG29.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_MIG29.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_MIG29.Location = New Point(79, 266)
        Button_MANUAL_MIG29.Name = "Button_MANUAL_MIG29"
        Button_MANUAL_MIG29.Size = New Size(16, 16)
        Button_MANUAL_MIG29.TabIndex = 1358
        Button_MANUAL_MIG29.TabStop = False
        Button_MANUAL_MIG29.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_MIG29, "Module Manuals")
        Button_MANUAL_MIG29.UseVisualStyleBackColor = False
        '
        'Button_STEAM_MIG29
        '
        Button_STEAM_MIG29.BackColor = Color.White
        Button_STEAM_MIG29.BackgroundImage = CType(resources.GetObject("Button_STEAM_MIG29.BackgroundImage"), Image)
        Button_STEAM_MIG29.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_MIG29.Cursor = Cursors.Hand
        Button_STEAM_MIG29.FlatAppearance.BorderSize = 0
        Button_STEAM_MIG29.FlatStyle = FlatStyle.Flat
        Button_STEAM_MIG29.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_MIG29.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_MIG29.Location = New Point(124, 266)
        Button_STEAM_MIG29.Name = "Button_STEAM_MIG29"
        Button_STEAM_MIG29.Size = New Size(16, 16)
        Button_STEAM_MIG29.TabIndex = 1412
        Button_STEAM_MIG29.TabStop = False
        Button_STEAM_MIG29.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_MIG29, "Module Steam Shop Page")
        Button_STEAM_MIG29.UseVisualStyleBackColor = False
        '
        'Button_SHOP_MIG29
        '
        Button_SHOP_MIG29.BackColor = Color.White
        Button_SHOP_MIG29.BackgroundImage = CType(resources.GetObject("Button_SHOP_MIG29.BackgroundImage"), Image)
        Button_SHOP_MIG29.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_MIG29.Cursor = Cursors.Hand
        Button_SHOP_MIG29.FlatAppearance.BorderSize = 0
        Button_SHOP_MIG29.FlatStyle = FlatStyle.Flat
        Button_SHOP_MIG29.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_MIG29.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_MIG29.Location = New Point(100, 266)
        Button_SHOP_MIG29.Name = "Button_SHOP_MIG29"
        Button_SHOP_MIG29.Size = New Size(16, 16)
        Button_SHOP_MIG29.TabIndex = 1359
        Button_SHOP_MIG29.TabStop = False
        Button_SHOP_MIG29.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_MIG29, "Module ED E-Shop Page")
        Button_SHOP_MIG29.UseVisualStyleBackColor = False
        '
        'Button_MIG29
        '
        Button_MIG29.BackColor = SystemColors.Control
        Button_MIG29.BackgroundImage = My.Resources.Resources.MODULE_MIG29_FC3
        Button_MIG29.BackgroundImageLayout = ImageLayout.None
        Button_MIG29.Cursor = Cursors.Hand
        Button_MIG29.FlatStyle = FlatStyle.Flat
        Button_MIG29.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Button_MIG29.ForeColor = Color.Black
        Button_MIG29.ImageAlign = ContentAlignment.MiddleRight
        Button_MIG29.Location = New Point(4, 4)
        Button_MIG29.Name = "Button_MIG29"
        Button_MIG29.Size = New Size(190, 282)
        Button_MIG29.TabIndex = 1524
        Button_MIG29.TabStop = False
        Button_MIG29.Tag = "MODULE"
        Button_MIG29.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_MIG29.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MIG29, "FC3: MiG-29A Fulcrum" & vbCrLf & "FC3: MiG-29G Fulcrum" & vbCrLf & "FC3: MiG-29S Fulcrum" & vbCrLf & "(Included in Flaming Cliffs III Module)")
        Button_MIG29.UseVisualStyleBackColor = False
        '
        'Panel_SU25A
        '
        Panel_SU25A.Controls.Add(MetroSetCheckBox_SU25A)
        Panel_SU25A.Controls.Add(Button_INSTALL_SU25A)
        Panel_SU25A.Controls.Add(Button_UNINSTALL_SU25A)
        Panel_SU25A.Controls.Add(Button_STEAM_SU25A)
        Panel_SU25A.Controls.Add(Button_MANUAL_SU25A)
        Panel_SU25A.Controls.Add(Button_SHOP_SU25A)
        Panel_SU25A.Controls.Add(Button_SU25A)
        Panel_SU25A.Location = New Point(1008, 879)
        Panel_SU25A.Name = "Panel_SU25A"
        Panel_SU25A.Size = New Size(195, 286)
        Panel_SU25A.TabIndex = 1532
        Panel_SU25A.Tag = "FC3, Eagle Dynamics, Attack, PostWar, MAC"
        '
        'MetroSetCheckBox_SU25A
        '
        MetroSetCheckBox_SU25A.BackColor = Color.Transparent
        MetroSetCheckBox_SU25A.BackgroundColor = Color.White
        MetroSetCheckBox_SU25A.BorderColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox_SU25A.Checked = False
        MetroSetCheckBox_SU25A.CheckSignColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox_SU25A.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_SU25A.Cursor = Cursors.Hand
        MetroSetCheckBox_SU25A.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox_SU25A.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_SU25A.IsDerivedStyle = True
        MetroSetCheckBox_SU25A.Location = New Point(11, 266)
        MetroSetCheckBox_SU25A.Name = "MetroSetCheckBox_SU25A"
        MetroSetCheckBox_SU25A.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_SU25A.Size = New Size(17, 16)
        MetroSetCheckBox_SU25A.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_SU25A.StyleManager = StyleManager1
        MetroSetCheckBox_SU25A.TabIndex = 1345
        MetroSetCheckBox_SU25A.TabStop = False
        MetroSetCheckBox_SU25A.ThemeAuthor = "Narwin"
        MetroSetCheckBox_SU25A.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_SU25A, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_SU25A
        '
        Button_INSTALL_SU25A.BackColor = Color.White
        Button_INSTALL_SU25A.BackgroundImage = CType(resources.GetObject("Button_INSTALL_SU25A.BackgroundImage"), Image)
        Button_INSTALL_SU25A.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_SU25A.Cursor = Cursors.Hand
        Button_INSTALL_SU25A.FlatAppearance.BorderSize = 0
        Button_INSTALL_SU25A.FlatStyle = FlatStyle.Flat
        Button_INSTALL_SU25A.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_SU25A.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_SU25A.Location = New Point(34, 266)
        Button_INSTALL_SU25A.Name = "Button_INSTALL_SU25A"
        Button_INSTALL_SU25A.Size = New Size(16, 16)
        Button_INSTALL_SU25A.TabIndex = 1360
        Button_INSTALL_SU25A.TabStop = False
        Button_INSTALL_SU25A.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_SU25A, "Install Module")
        Button_INSTALL_SU25A.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_SU25A
        '
        Button_UNINSTALL_SU25A.BackColor = Color.White
        Button_UNINSTALL_SU25A.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_SU25A.BackgroundImage"), Image)
        Button_UNINSTALL_SU25A.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_SU25A.Cursor = Cursors.Hand
        Button_UNINSTALL_SU25A.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_SU25A.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_SU25A.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_SU25A.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_SU25A.Location = New Point(56, 266)
        Button_UNINSTALL_SU25A.Name = "Button_UNINSTALL_SU25A"
        Button_UNINSTALL_SU25A.Size = New Size(16, 16)
        Button_UNINSTALL_SU25A.TabIndex = 1361
        Button_UNINSTALL_SU25A.TabStop = False
        Button_UNINSTALL_SU25A.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_SU25A, "Uninstall Module")
        Button_UNINSTALL_SU25A.UseVisualStyleBackColor = False
        '
        'Button_STEAM_SU25A
        '
        Button_STEAM_SU25A.BackColor = Color.White
        Button_STEAM_SU25A.BackgroundImage = CType(resources.GetObject("Button_STEAM_SU25A.BackgroundImage"), Image)
        Button_STEAM_SU25A.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_SU25A.Cursor = Cursors.Hand
        Button_STEAM_SU25A.FlatAppearance.BorderSize = 0
        Button_STEAM_SU25A.FlatStyle = FlatStyle.Flat
        Button_STEAM_SU25A.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_SU25A.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_SU25A.Location = New Point(124, 266)
        Button_STEAM_SU25A.Name = "Button_STEAM_SU25A"
        Button_STEAM_SU25A.Size = New Size(16, 16)
        Button_STEAM_SU25A.TabIndex = 1413
        Button_STEAM_SU25A.TabStop = False
        Button_STEAM_SU25A.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_SU25A, "Module Steam Shop Page")
        Button_STEAM_SU25A.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_SU25A
        '
        Button_MANUAL_SU25A.BackColor = Color.White
        Button_MANUAL_SU25A.BackgroundImage = CType(resources.GetObject("Button_MANUAL_SU25A.BackgroundImage"), Image)
        Button_MANUAL_SU25A.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_SU25A.Cursor = Cursors.Hand
        Button_MANUAL_SU25A.FlatAppearance.BorderSize = 0
        Button_MANUAL_SU25A.FlatStyle = FlatStyle.Flat
        Button_MANUAL_SU25A.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_SU25A.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_SU25A.Location = New Point(79, 266)
        Button_MANUAL_SU25A.Name = "Button_MANUAL_SU25A"
        Button_MANUAL_SU25A.Size = New Size(16, 16)
        Button_MANUAL_SU25A.TabIndex = 1362
        Button_MANUAL_SU25A.TabStop = False
        Button_MANUAL_SU25A.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_SU25A, "Module Manuals")
        Button_MANUAL_SU25A.UseVisualStyleBackColor = False
        '
        'Button_SHOP_SU25A
        '
        Button_SHOP_SU25A.BackColor = Color.White
        Button_SHOP_SU25A.BackgroundImage = CType(resources.GetObject("Button_SHOP_SU25A.BackgroundImage"), Image)
        Button_SHOP_SU25A.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_SU25A.Cursor = Cursors.Hand
        Button_SHOP_SU25A.FlatAppearance.BorderSize = 0
        Button_SHOP_SU25A.FlatStyle = FlatStyle.Flat
        Button_SHOP_SU25A.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_SU25A.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_SU25A.Location = New Point(102, 266)
        Button_SHOP_SU25A.Name = "Button_SHOP_SU25A"
        Button_SHOP_SU25A.Size = New Size(16, 16)
        Button_SHOP_SU25A.TabIndex = 1363
        Button_SHOP_SU25A.TabStop = False
        Button_SHOP_SU25A.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_SU25A, "Module ED E-Shop Page")
        Button_SHOP_SU25A.UseVisualStyleBackColor = False
        '
        'Button_SU25A
        '
        Button_SU25A.BackColor = SystemColors.Control
        Button_SU25A.BackgroundImage = My.Resources.Resources.MODULE_SU25A_FC3
        Button_SU25A.BackgroundImageLayout = ImageLayout.None
        Button_SU25A.Cursor = Cursors.Hand
        Button_SU25A.FlatStyle = FlatStyle.Flat
        Button_SU25A.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Button_SU25A.ForeColor = Color.Black
        Button_SU25A.ImageAlign = ContentAlignment.MiddleRight
        Button_SU25A.Location = New Point(4, 4)
        Button_SU25A.Name = "Button_SU25A"
        Button_SU25A.Size = New Size(190, 282)
        Button_SU25A.TabIndex = 1525
        Button_SU25A.TabStop = False
        Button_SU25A.Tag = "MODULE"
        Button_SU25A.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_SU25A.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SU25A, "FC3: Su-25A Frogfoot" & vbCrLf & "(Included in Flaming Cliffs III Module)")
        Button_SU25A.UseVisualStyleBackColor = False
        '
        'Panel_SU25T
        '
        Panel_SU25T.Controls.Add(MetroSetCheckBox_SU25T)
        Panel_SU25T.Controls.Add(Button_INSTALL_SU25T)
        Panel_SU25T.Controls.Add(Button_STEAM_SU25T)
        Panel_SU25T.Controls.Add(Button_UNINSTALL_SU25T)
        Panel_SU25T.Controls.Add(Button_MANUAL_SU25T)
        Panel_SU25T.Controls.Add(Button_SHOP_SU25T)
        Panel_SU25T.Controls.Add(Button_SU25T)
        Panel_SU25T.Location = New Point(3, 1171)
        Panel_SU25T.Name = "Panel_SU25T"
        Panel_SU25T.Size = New Size(195, 286)
        Panel_SU25T.TabIndex = 1531
        Panel_SU25T.Tag = "FC3, Eagle Dynamics, Attack, Digital, MAC"
        '
        'MetroSetCheckBox_SU25T
        '
        MetroSetCheckBox_SU25T.BackColor = Color.Transparent
        MetroSetCheckBox_SU25T.BackgroundColor = Color.White
        MetroSetCheckBox_SU25T.BorderColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox_SU25T.Checked = False
        MetroSetCheckBox_SU25T.CheckSignColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox_SU25T.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_SU25T.Cursor = Cursors.Hand
        MetroSetCheckBox_SU25T.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox_SU25T.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_SU25T.IsDerivedStyle = True
        MetroSetCheckBox_SU25T.Location = New Point(11, 266)
        MetroSetCheckBox_SU25T.Name = "MetroSetCheckBox_SU25T"
        MetroSetCheckBox_SU25T.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_SU25T.Size = New Size(17, 16)
        MetroSetCheckBox_SU25T.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_SU25T.StyleManager = StyleManager1
        MetroSetCheckBox_SU25T.TabIndex = 1346
        MetroSetCheckBox_SU25T.TabStop = False
        MetroSetCheckBox_SU25T.ThemeAuthor = "Narwin"
        MetroSetCheckBox_SU25T.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_SU25T, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_SU25T
        '
        Button_INSTALL_SU25T.BackColor = Color.White
        Button_INSTALL_SU25T.BackgroundImage = CType(resources.GetObject("Button_INSTALL_SU25T.BackgroundImage"), Image)
        Button_INSTALL_SU25T.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_SU25T.Cursor = Cursors.Hand
        Button_INSTALL_SU25T.FlatAppearance.BorderSize = 0
        Button_INSTALL_SU25T.FlatStyle = FlatStyle.Flat
        Button_INSTALL_SU25T.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_SU25T.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_SU25T.Location = New Point(34, 266)
        Button_INSTALL_SU25T.Name = "Button_INSTALL_SU25T"
        Button_INSTALL_SU25T.Size = New Size(16, 16)
        Button_INSTALL_SU25T.TabIndex = 1364
        Button_INSTALL_SU25T.TabStop = False
        Button_INSTALL_SU25T.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_SU25T, "Install Module")
        Button_INSTALL_SU25T.UseVisualStyleBackColor = False
        '
        'Button_STEAM_SU25T
        '
        Button_STEAM_SU25T.BackColor = Color.White
        Button_STEAM_SU25T.BackgroundImage = CType(resources.GetObject("Button_STEAM_SU25T.BackgroundImage"), Image)
        Button_STEAM_SU25T.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_SU25T.Cursor = Cursors.Hand
        Button_STEAM_SU25T.FlatAppearance.BorderSize = 0
        Button_STEAM_SU25T.FlatStyle = FlatStyle.Flat
        Button_STEAM_SU25T.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_SU25T.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_SU25T.Location = New Point(124, 266)
        Button_STEAM_SU25T.Name = "Button_STEAM_SU25T"
        Button_STEAM_SU25T.Size = New Size(16, 16)
        Button_STEAM_SU25T.TabIndex = 1414
        Button_STEAM_SU25T.TabStop = False
        Button_STEAM_SU25T.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_SU25T, "Module Steam Shop Page")
        Button_STEAM_SU25T.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_SU25T
        '
        Button_UNINSTALL_SU25T.BackColor = Color.White
        Button_UNINSTALL_SU25T.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_SU25T.BackgroundImage"), Image)
        Button_UNINSTALL_SU25T.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_SU25T.Cursor = Cursors.Hand
        Button_UNINSTALL_SU25T.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_SU25T.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_SU25T.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_SU25T.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_SU25T.Location = New Point(56, 266)
        Button_UNINSTALL_SU25T.Name = "Button_UNINSTALL_SU25T"
        Button_UNINSTALL_SU25T.Size = New Size(16, 16)
        Button_UNINSTALL_SU25T.TabIndex = 1365
        Button_UNINSTALL_SU25T.TabStop = False
        Button_UNINSTALL_SU25T.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_SU25T, "Uninstall Module")
        Button_UNINSTALL_SU25T.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_SU25T
        '
        Button_MANUAL_SU25T.BackColor = Color.White
        Button_MANUAL_SU25T.BackgroundImage = CType(resources.GetObject("Button_MANUAL_SU25T.BackgroundImage"), Image)
        Button_MANUAL_SU25T.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_SU25T.Cursor = Cursors.Hand
        Button_MANUAL_SU25T.FlatAppearance.BorderSize = 0
        Button_MANUAL_SU25T.FlatStyle = FlatStyle.Flat
        Button_MANUAL_SU25T.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_SU25T.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_SU25T.Location = New Point(79, 266)
        Button_MANUAL_SU25T.Name = "Button_MANUAL_SU25T"
        Button_MANUAL_SU25T.Size = New Size(16, 16)
        Button_MANUAL_SU25T.TabIndex = 1366
        Button_MANUAL_SU25T.TabStop = False
        Button_MANUAL_SU25T.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_SU25T, "Module Manuals")
        Button_MANUAL_SU25T.UseVisualStyleBackColor = False
        '
        'Button_SHOP_SU25T
        '
        Button_SHOP_SU25T.BackColor = Color.White
        Button_SHOP_SU25T.BackgroundImage = CType(resources.GetObject("Button_SHOP_SU25T.BackgroundImage"), Image)
        Button_SHOP_SU25T.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_SU25T.Cursor = Cursors.Hand
        Button_SHOP_SU25T.FlatAppearance.BorderSize = 0
        Button_SHOP_SU25T.FlatStyle = FlatStyle.Flat
        Button_SHOP_SU25T.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_SU25T.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_SU25T.Location = New Point(102, 266)
        Button_SHOP_SU25T.Name = "Button_SHOP_SU25T"
        Button_SHOP_SU25T.Size = New Size(16, 16)
        Button_SHOP_SU25T.TabIndex = 1367
        Button_SHOP_SU25T.TabStop = False
        Button_SHOP_SU25T.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_SU25T, "Module ED E-Shop Page")
        Button_SHOP_SU25T.UseVisualStyleBackColor = False
        '
        'Button_SU25T
        '
        Button_SU25T.BackColor = SystemColors.Control
        Button_SU25T.BackgroundImage = My.Resources.Resources.MODULE_SU25T_FC3
        Button_SU25T.BackgroundImageLayout = ImageLayout.None
        Button_SU25T.Cursor = Cursors.Hand
        Button_SU25T.FlatStyle = FlatStyle.Flat
        Button_SU25T.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Button_SU25T.ForeColor = Color.Black
        Button_SU25T.ImageAlign = ContentAlignment.MiddleRight
        Button_SU25T.Location = New Point(4, 4)
        Button_SU25T.Name = "Button_SU25T"
        Button_SU25T.Size = New Size(190, 282)
        Button_SU25T.TabIndex = 1526
        Button_SU25T.TabStop = False
        Button_SU25T.Tag = "MODULE"
        Button_SU25T.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_SU25T.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SU25T, "FC3: Su-25T Frogfoot" & vbCrLf & "(Included in DCS World Core)")
        Button_SU25T.UseVisualStyleBackColor = False
        '
        'Panel_SU27
        '
        Panel_SU27.Controls.Add(MetroSetCheckBox_SU27)
        Panel_SU27.Controls.Add(Button_STEAM_SU27)
        Panel_SU27.Controls.Add(Button_INSTALL_SU27)
        Panel_SU27.Controls.Add(Button_UNINSTALL_SU27)
        Panel_SU27.Controls.Add(Button_MANUAL_SU27)
        Panel_SU27.Controls.Add(Button_SHOP_SU27)
        Panel_SU27.Controls.Add(Button_SU27)
        Panel_SU27.Location = New Point(204, 1171)
        Panel_SU27.Name = "Panel_SU27"
        Panel_SU27.Size = New Size(195, 286)
        Panel_SU27.TabIndex = 1530
        Panel_SU27.Tag = "FC3, Eagle Dynamics, Fighter, Digital, MAC"
        '
        'MetroSetCheckBox_SU27
        '
        MetroSetCheckBox_SU27.BackColor = Color.Transparent
        MetroSetCheckBox_SU27.BackgroundColor = Color.White
        MetroSetCheckBox_SU27.BorderColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetCheckBox_SU27.Checked = False
        MetroSetCheckBox_SU27.CheckSignColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetCheckBox_SU27.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetCheckBox_SU27.Cursor = Cursors.Hand
        MetroSetCheckBox_SU27.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetCheckBox_SU27.Font = New Font("Microsoft Sans Serif", 10.0!)
        MetroSetCheckBox_SU27.IsDerivedStyle = True
        MetroSetCheckBox_SU27.Location = New Point(11, 266)
        MetroSetCheckBox_SU27.Name = "MetroSetCheckBox_SU27"
        MetroSetCheckBox_SU27.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MetroSetCheckBox_SU27.Size = New Size(17, 16)
        MetroSetCheckBox_SU27.Style = MetroSet_UI.Enums.Style.Light
        MetroSetCheckBox_SU27.StyleManager = StyleManager1
        MetroSetCheckBox_SU27.TabIndex = 1347
        MetroSetCheckBox_SU27.TabStop = False
        MetroSetCheckBox_SU27.ThemeAuthor = "Narwin"
        MetroSetCheckBox_SU27.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetCheckBox_SU27, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_SU27
        '
        Button_STEAM_SU27.BackColor = Color.White
        Button_STEAM_SU27.BackgroundImage = CType(resources.GetObject("Button_STEAM_SU27.BackgroundImage"), Image)
        Button_STEAM_SU27.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_SU27.Cursor = Cursors.Hand
        Button_STEAM_SU27.FlatAppearance.BorderSize = 0
        Button_STEAM_SU27.FlatStyle = FlatStyle.Flat
        Button_STEAM_SU27.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_SU27.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_SU27.Location = New Point(124, 266)
        Button_STEAM_SU27.Name = "Button_STEAM_SU27"
        Button_STEAM_SU27.Size = New Size(16, 16)
        Button_STEAM_SU27.TabIndex = 1415
        Button_STEAM_SU27.TabStop = False
        Button_STEAM_SU27.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_SU27, "Module Steam Shop Page")
        Button_STEAM_SU27.UseVisualStyleBackColor = False
        '
        'Button_INSTALL_SU27
        '
        Button_INSTALL_SU27.BackColor = Color.White
        Button_INSTALL_SU27.BackgroundImage = CType(resources.GetObject("Button_INSTALL_SU27.BackgroundImage"), Image)
        Button_INSTALL_SU27.BackgroundImageLayout = ImageLayout.Stretch
        Button_INSTALL_SU27.Cursor = Cursors.Hand
        Button_INSTALL_SU27.FlatAppearance.BorderSize = 0
        Button_INSTALL_SU27.FlatStyle = FlatStyle.Flat
        Button_INSTALL_SU27.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_INSTALL_SU27.ImageAlign = ContentAlignment.MiddleRight
        Button_INSTALL_SU27.Location = New Point(34, 266)
        Button_INSTALL_SU27.Name = "Button_INSTALL_SU27"
        Button_INSTALL_SU27.Size = New Size(16, 16)
        Button_INSTALL_SU27.TabIndex = 1368
        Button_INSTALL_SU27.TabStop = False
        Button_INSTALL_SU27.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_INSTALL_SU27, "Install Module")
        Button_INSTALL_SU27.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_SU27
        '
        Button_UNINSTALL_SU27.BackColor = Color.White
        Button_UNINSTALL_SU27.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_SU27.BackgroundImage"), Image)
        Button_UNINSTALL_SU27.BackgroundImageLayout = ImageLayout.Stretch
        Button_UNINSTALL_SU27.Cursor = Cursors.Hand
        Button_UNINSTALL_SU27.FlatAppearance.BorderSize = 0
        Button_UNINSTALL_SU27.FlatStyle = FlatStyle.Flat
        Button_UNINSTALL_SU27.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_UNINSTALL_SU27.ImageAlign = ContentAlignment.MiddleRight
        Button_UNINSTALL_SU27.Location = New Point(56, 266)
        Button_UNINSTALL_SU27.Name = "Button_UNINSTALL_SU27"
        Button_UNINSTALL_SU27.Size = New Size(16, 16)
        Button_UNINSTALL_SU27.TabIndex = 1369
        Button_UNINSTALL_SU27.TabStop = False
        Button_UNINSTALL_SU27.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_UNINSTALL_SU27, "Uninstall Module")
        Button_UNINSTALL_SU27.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_SU27
        '
        Button_MANUAL_SU27.BackColor = Color.White
        Button_MANUAL_SU27.BackgroundImage = CType(resources.GetObject("Button_MANUAL_SU27.BackgroundImage"), Image)
        Button_MANUAL_SU27.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUAL_SU27.Cursor = Cursors.Hand
        Button_MANUAL_SU27.FlatAppearance.BorderSize = 0
        Button_MANUAL_SU27.FlatStyle = FlatStyle.Flat
        Button_MANUAL_SU27.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_MANUAL_SU27.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUAL_SU27.Location = New Point(79, 266)
        Button_MANUAL_SU27.Name = "Button_MANUAL_SU27"
        Button_MANUAL_SU27.Size = New Size(16, 16)
        Button_MANUAL_SU27.TabIndex = 1370
        Button_MANUAL_SU27.TabStop = False
        Button_MANUAL_SU27.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_MANUAL_SU27, "Module Manuals")
        Button_MANUAL_SU27.UseVisualStyleBackColor = False
        '
        'Button_SHOP_SU27
        '
        Button_SHOP_SU27.BackColor = Color.White
        Button_SHOP_SU27.BackgroundImage = CType(resources.GetObject("Button_SHOP_SU27.BackgroundImage"), Image)
        Button_SHOP_SU27.BackgroundImageLayout = ImageLayout.Stretch
        Button_SHOP_SU27.Cursor = Cursors.Hand
        Button_SHOP_SU27.FlatAppearance.BorderSize = 0
        Button_SHOP_SU27.FlatStyle = FlatStyle.Flat
        Button_SHOP_SU27.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_SHOP_SU27.ImageAlign = ContentAlignment.MiddleRight
        Button_SHOP_SU27.Location = New Point(102, 266)
        Button_SHOP_SU27.Name = "Button_SHOP_SU27"
        Button_SHOP_SU27.Size = New Size(16, 16)
        Button_SHOP_SU27.TabIndex = 1371
        Button_SHOP_SU27.TabStop = False
        Button_SHOP_SU27.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SHOP_SU27, "Module ED E-Shop Page")
        Button_SHOP_SU27.UseVisualStyleBackColor = False
        '
        'Button_SU27
        '
        Button_SU27.BackColor = SystemColors.Control
        Button_SU27.BackgroundImage = My.Resources.Resources.MODULE_SU27_FC3
        Button_SU27.BackgroundImageLayout = ImageLayout.None
        Button_SU27.Cursor = Cursors.Hand
        Button_SU27.FlatStyle = FlatStyle.Flat
        Button_SU27.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Button_SU27.ForeColor = Color.Black
        Button_SU27.ImageAlign = ContentAlignment.MiddleRight
        Button_SU27.Location = New Point(4, 4)
        Button_SU27.Name = "Button_SU27"
        Button_SU27.Size = New Size(190, 282)
        Button_SU27.TabIndex = 1527
        Button_SU27.TabStop = False
        Button_SU27.Tag = "MODULE"
        Button_SU27.Text = "- STATUS" & vbCrLf & "- DEVELOPER" & vbCrLf
        Button_SU27.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_SU27, "FC3: Su-27 Flanker" & vbCrLf & "FC3: J-11A Flanker L" & vbCrLf & "(Included in Flaming Cliffs III Module)")
        Button_SU27.UseVisualStyleBackColor = False
        '
        'Panel_SU33
        '
        Panel_SU33.Controls.Add(Button_STEAM_SU33)
        Panel_SU33.Controls.Add(Button_INSTALL_SU33)
        Panel_SU33.Controls.Add(Button_UNINSTALL_SU33)
        Panel_SU33.Controls.Add(Button_MANUAL_SU33)
        Panel_SU33.Controls.Add(Button_SHOP_SU33)
        Panel_SU33.Controls.Add(MetroSetCheckBox_SU33)
        Panel_SU33.Controls.Add(Button_SU33)
        Panel_SU33.Location = New Point(405, 1171)
        Panel_SU33.Name = "Panel_SU33"
        Panel_SU33.Size = New Size(195, 286)
        Panel_SU33.TabIndex = 1529
        Panel_SU33.Tag = "FC3, Eagle Dynamics, Fighter, Digital, MAC"
        '
        'Button_STEAM_SU33
        '
        Button_STEAM_SU33.BackColor = Color.White
        Button_STEAM_SU33.BackgroundImage = CType(resources.GetObject("Button_STEAM_SU33.BackgroundImage"), Image)
        Button_STEAM_SU33.BackgroundImageLayout = ImageLayout.Stretch
        Button_STEAM_SU33.Cursor = Cursors.Hand
        Button_STEAM_SU33.FlatAppearance.BorderSize = 0
        Button_STEAM_SU33.FlatStyle = FlatStyle.Flat
        Button_STEAM_SU33.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button_STEAM_SU33.ImageAlign = ContentAlignment.MiddleRight
        Button_STEAM_SU33.Location = New Point(125, 266)
        Button_STEAM_SU33.Name = "Button_STEAM_SU33"
        Button_STEAM_SU33.Size = New Size(16, 16)
        Button_STEAM_SU33.TabIndex = 1416
        Button_STEAM_SU33.TabStop = False
        Button_STEAM_SU33.TextAlign = ContentAlignment.TopLeft
        ToolTip1.SetToolTip(Button_STEAM_SU33, "Module Steam Shop Page")
        Button_STEAM_SU33.UseVisualStyleBackColor = False
        '
        'Button_INSTALL_SU33
        '
        Button_INSTALL_SU33.BackColor = Color.White
        Button_INSTALL_SU33.BackgroundImage = CType(resources.GetObject("Button_INSTALL_SU33.BackgroundImage"), Image)
    End Sub

End Class
