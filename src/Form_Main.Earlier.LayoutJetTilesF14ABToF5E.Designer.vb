Imports System.ComponentModel
Imports MetroSet_UI.Forms

Partial Class Form_Main
    Inherits MetroSetForm

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(Form_Main))
        Me.Button_UNINSTALL_F14AB.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_UNINSTALL_F14AB.Cursor = Cursors.Hand
        Me.Button_UNINSTALL_F14AB.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_F14AB.FlatStyle = FlatStyle.Flat
        Me.Button_UNINSTALL_F14AB.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_F14AB.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_F14AB.Location = New Point(56, 266)
        Me.Button_UNINSTALL_F14AB.Name = "Button_UNINSTALL_F14AB"
        Me.Button_UNINSTALL_F14AB.Size = New Size(16, 16)
        Me.Button_UNINSTALL_F14AB.TabIndex = 1281
        Me.Button_UNINSTALL_F14AB.TabStop = False
        Me.Button_UNINSTALL_F14AB.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_F14AB, "Uninstall Module")
        Me.Button_UNINSTALL_F14AB.UseVisualStyleBackColor = False
        Me.Button_MANUAL_F14AB.BackColor = Color.White
        Me.Button_MANUAL_F14AB.BackgroundImage = CType(resources.GetObject("Button_MANUAL_F14AB.BackgroundImage"), Image)
        Me.Button_MANUAL_F14AB.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_MANUAL_F14AB.Cursor = Cursors.Hand
        Me.Button_MANUAL_F14AB.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_F14AB.FlatStyle = FlatStyle.Flat
        Me.Button_MANUAL_F14AB.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_F14AB.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_MANUAL_F14AB.Location = New Point(79, 266)
        Me.Button_MANUAL_F14AB.Name = "Button_MANUAL_F14AB"
        Me.Button_MANUAL_F14AB.Size = New Size(16, 16)
        Me.Button_MANUAL_F14AB.TabIndex = 1282
        Me.Button_MANUAL_F14AB.TabStop = False
        Me.Button_MANUAL_F14AB.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_F14AB, "Module Manuals")
        Me.Button_MANUAL_F14AB.UseVisualStyleBackColor = False
        Me.Button_SHOP_F14AB.BackColor = Color.White
        Me.Button_SHOP_F14AB.BackgroundImage = CType(resources.GetObject("Button_SHOP_F14AB.BackgroundImage"), Image)
        Me.Button_SHOP_F14AB.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_SHOP_F14AB.Cursor = Cursors.Hand
        Me.Button_SHOP_F14AB.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_F14AB.FlatStyle = FlatStyle.Flat
        Me.Button_SHOP_F14AB.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_F14AB.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_SHOP_F14AB.Location = New Point(102, 266)
        Me.Button_SHOP_F14AB.Name = "Button_SHOP_F14AB"
        Me.Button_SHOP_F14AB.Size = New Size(16, 16)
        Me.Button_SHOP_F14AB.TabIndex = 1283
        Me.Button_SHOP_F14AB.TabStop = False
        Me.Button_SHOP_F14AB.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_F14AB, "Module ED E-Shop Page")
        Me.Button_SHOP_F14AB.UseVisualStyleBackColor = False
        Me.Button_STEAM_F14.BackColor = Color.White
        Me.Button_STEAM_F14.BackgroundImage = CType(resources.GetObject("Button_STEAM_F14.BackgroundImage"), Image)
        Me.Button_STEAM_F14.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_STEAM_F14.Cursor = Cursors.Hand
        Me.Button_STEAM_F14.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F14.FlatStyle = FlatStyle.Flat
        Me.Button_STEAM_F14.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F14.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_STEAM_F14.Location = New Point(124, 266)
        Me.Button_STEAM_F14.Name = "Button_STEAM_F14"
        Me.Button_STEAM_F14.Size = New Size(16, 16)
        Me.Button_STEAM_F14.TabIndex = 1396
        Me.Button_STEAM_F14.TabStop = False
        Me.Button_STEAM_F14.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F14, "Module Steam Shop Page")
        Me.Button_STEAM_F14.UseVisualStyleBackColor = False
        Me.Button_F14AB.BackColor = SystemColors.Control
        Me.Button_F14AB.BackgroundImage = My.Resources.Resources.MODULE_F14AB
        Me.Button_F14AB.BackgroundImageLayout = ImageLayout.None
        Me.Button_F14AB.Cursor = Cursors.Hand
        Me.Button_F14AB.FlatStyle = FlatStyle.Flat
        Me.Button_F14AB.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_F14AB.ForeColor = Color.Black
        Me.Button_F14AB.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_F14AB.Location = New Point(4, 4)
        Me.Button_F14AB.Name = "Button_F14AB"
        Me.Button_F14AB.Size = New Size(190, 282)
        Me.Button_F14AB.TabIndex = 1508
        Me.Button_F14AB.TabStop = False
        Me.Button_F14AB.Tag = "MODULE"
        Me.Button_F14AB.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_F14AB.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_F14AB, "DCS: F-14A-135-GR Tomcat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: F-14B-150-GR Tomcat")
        Me.Button_F14AB.UseVisualStyleBackColor = False
        Me.Panel_F15C.Controls.Add(Me.MetroSetCheckBox_F15C)
        Me.Panel_F15C.Controls.Add(Me.Button_INSTALL_F15C)
        Me.Panel_F15C.Controls.Add(Me.Button_UNINSTALL_F15C)
        Me.Panel_F15C.Controls.Add(Me.Button_MANUAL_F15C)
        Me.Panel_F15C.Controls.Add(Me.Button_SHOP_F15C)
        Me.Panel_F15C.Controls.Add(Me.Button_STEAM_F15C)
        Me.Panel_F15C.Controls.Add(Me.Button_F15C)
        Me.Panel_F15C.Location = New Point(204, 295)
        Me.Panel_F15C.Name = "Panel_F15C"
        Me.Panel_F15C.Size = New Size(195, 286)
        Me.Panel_F15C.TabIndex = 1548
        Me.Panel_F15C.Tag = "FC3, Eagle Dynamics, Fighter, Digital, MAC"
        Me.MetroSetCheckBox_F15C.BackColor = Color.Transparent
        Me.MetroSetCheckBox_F15C.BackgroundColor = Color.White
        Me.MetroSetCheckBox_F15C.BorderColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_F15C.Checked = False
        Me.MetroSetCheckBox_F15C.CheckSignColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_F15C.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_F15C.Cursor = Cursors.Hand
        Me.MetroSetCheckBox_F15C.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_F15C.Font = New Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_F15C.IsDerivedStyle = True
        Me.MetroSetCheckBox_F15C.Location = New Point(11, 266)
        Me.MetroSetCheckBox_F15C.Name = "MetroSetCheckBox_F15C"
        Me.MetroSetCheckBox_F15C.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_F15C.Size = New Size(17, 16)
        Me.MetroSetCheckBox_F15C.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_F15C.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_F15C.TabIndex = 1272
        Me.MetroSetCheckBox_F15C.TabStop = False
        Me.MetroSetCheckBox_F15C.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_F15C.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_F15C, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_INSTALL_F15C.BackColor = Color.White
        Me.Button_INSTALL_F15C.BackgroundImage = CType(resources.GetObject("Button_INSTALL_F15C.BackgroundImage"), Image)
        Me.Button_INSTALL_F15C.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_INSTALL_F15C.Cursor = Cursors.Hand
        Me.Button_INSTALL_F15C.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_F15C.FlatStyle = FlatStyle.Flat
        Me.Button_INSTALL_F15C.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_F15C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_INSTALL_F15C.Location = New Point(34, 266)
        Me.Button_INSTALL_F15C.Name = "Button_INSTALL_F15C"
        Me.Button_INSTALL_F15C.Size = New Size(16, 16)
        Me.Button_INSTALL_F15C.TabIndex = 1284
        Me.Button_INSTALL_F15C.TabStop = False
        Me.Button_INSTALL_F15C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_F15C, "Install Module")
        Me.Button_INSTALL_F15C.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_F15C.BackColor = Color.White
        Me.Button_UNINSTALL_F15C.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_F15C.BackgroundImage"), Image)
        Me.Button_UNINSTALL_F15C.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_UNINSTALL_F15C.Cursor = Cursors.Hand
        Me.Button_UNINSTALL_F15C.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_F15C.FlatStyle = FlatStyle.Flat
        Me.Button_UNINSTALL_F15C.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_F15C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_F15C.Location = New Point(56, 266)
        Me.Button_UNINSTALL_F15C.Name = "Button_UNINSTALL_F15C"
        Me.Button_UNINSTALL_F15C.Size = New Size(16, 16)
        Me.Button_UNINSTALL_F15C.TabIndex = 1285
        Me.Button_UNINSTALL_F15C.TabStop = False
        Me.Button_UNINSTALL_F15C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_F15C, "Uninstall Module")
        Me.Button_UNINSTALL_F15C.UseVisualStyleBackColor = False
        Me.Button_MANUAL_F15C.BackColor = Color.White
        Me.Button_MANUAL_F15C.BackgroundImage = CType(resources.GetObject("Button_MANUAL_F15C.BackgroundImage"), Image)
        Me.Button_MANUAL_F15C.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_MANUAL_F15C.Cursor = Cursors.Hand
        Me.Button_MANUAL_F15C.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_F15C.FlatStyle = FlatStyle.Flat
        Me.Button_MANUAL_F15C.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_F15C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_MANUAL_F15C.Location = New Point(79, 266)
        Me.Button_MANUAL_F15C.Name = "Button_MANUAL_F15C"
        Me.Button_MANUAL_F15C.Size = New Size(16, 16)
        Me.Button_MANUAL_F15C.TabIndex = 1286
        Me.Button_MANUAL_F15C.TabStop = False
        Me.Button_MANUAL_F15C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_F15C, "Module Manuals")
        Me.Button_MANUAL_F15C.UseVisualStyleBackColor = False
        Me.Button_SHOP_F15C.BackColor = Color.White
        Me.Button_SHOP_F15C.BackgroundImage = CType(resources.GetObject("Button_SHOP_F15C.BackgroundImage"), Image)
        Me.Button_SHOP_F15C.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_SHOP_F15C.Cursor = Cursors.Hand
        Me.Button_SHOP_F15C.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_F15C.FlatStyle = FlatStyle.Flat
        Me.Button_SHOP_F15C.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_F15C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_SHOP_F15C.Location = New Point(100, 266)
        Me.Button_SHOP_F15C.Name = "Button_SHOP_F15C"
        Me.Button_SHOP_F15C.Size = New Size(16, 16)
        Me.Button_SHOP_F15C.TabIndex = 1287
        Me.Button_SHOP_F15C.TabStop = False
        Me.Button_SHOP_F15C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_F15C, "Module ED E-Shop Page")
        Me.Button_SHOP_F15C.UseVisualStyleBackColor = False
        Me.Button_STEAM_F15C.BackColor = Color.White
        Me.Button_STEAM_F15C.BackgroundImage = CType(resources.GetObject("Button_STEAM_F15C.BackgroundImage"), Image)
        Me.Button_STEAM_F15C.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_STEAM_F15C.Cursor = Cursors.Hand
        Me.Button_STEAM_F15C.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F15C.FlatStyle = FlatStyle.Flat
        Me.Button_STEAM_F15C.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F15C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_STEAM_F15C.Location = New Point(122, 266)
        Me.Button_STEAM_F15C.Name = "Button_STEAM_F15C"
        Me.Button_STEAM_F15C.Size = New Size(16, 16)
        Me.Button_STEAM_F15C.TabIndex = 1397
        Me.Button_STEAM_F15C.TabStop = False
        Me.Button_STEAM_F15C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F15C, "Module Steam Shop Page")
        Me.Button_STEAM_F15C.UseVisualStyleBackColor = False
        Me.Button_F15C.BackColor = SystemColors.Control
        Me.Button_F15C.BackgroundImage = My.Resources.Resources.MODULE_F15C_FC3
        Me.Button_F15C.BackgroundImageLayout = ImageLayout.None
        Me.Button_F15C.Cursor = Cursors.Hand
        Me.Button_F15C.FlatStyle = FlatStyle.Flat
        Me.Button_F15C.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_F15C.ForeColor = Color.Black
        Me.Button_F15C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_F15C.Location = New Point(4, 4)
        Me.Button_F15C.Name = "Button_F15C"
        Me.Button_F15C.Size = New Size(190, 282)
        Me.Button_F15C.TabIndex = 1509
        Me.Button_F15C.TabStop = False
        Me.Button_F15C.Tag = "MODULE"
        Me.Button_F15C.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_F15C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_F15C, "FC3: F-15C Eagle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Included in Flaming Cliffs III Module)")
        Me.Button_F15C.UseVisualStyleBackColor = False
        Me.Panel_F15E.Controls.Add(Me.MetroSetCheckBox_F15ES4)
        Me.Panel_F15E.Controls.Add(Me.Button_INSTALL_F15ES4)
        Me.Panel_F15E.Controls.Add(Me.Button_UNINSTALL_F15ES4)
        Me.Panel_F15E.Controls.Add(Me.Button_MANUAL_F15ES4)
        Me.Panel_F15E.Controls.Add(Me.Button_SHOP_F15ES4)
        Me.Panel_F15E.Controls.Add(Me.Button_STEAM_F15ES4)
        Me.Panel_F15E.Controls.Add(Me.Button_F15ES4)
        Me.Panel_F15E.Location = New Point(405, 295)
        Me.Panel_F15E.Name = "Panel_F15E"
        Me.Panel_F15E.Size = New Size(195, 286)
        Me.Panel_F15E.TabIndex = 1547
        Me.Panel_F15E.Tag = "DCS, RazBAM, Multi, Digital"
        Me.MetroSetCheckBox_F15ES4.BackColor = Color.Transparent
        Me.MetroSetCheckBox_F15ES4.BackgroundColor = Color.White
        Me.MetroSetCheckBox_F15ES4.BorderColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_F15ES4.Checked = False
        Me.MetroSetCheckBox_F15ES4.CheckSignColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_F15ES4.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_F15ES4.Cursor = Cursors.Hand
        Me.MetroSetCheckBox_F15ES4.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_F15ES4.Font = New Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_F15ES4.IsDerivedStyle = True
        Me.MetroSetCheckBox_F15ES4.Location = New Point(11, 266)
        Me.MetroSetCheckBox_F15ES4.Name = "MetroSetCheckBox_F15ES4"
        Me.MetroSetCheckBox_F15ES4.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_F15ES4.Size = New Size(17, 16)
        Me.MetroSetCheckBox_F15ES4.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_F15ES4.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_F15ES4.TabIndex = 1385
        Me.MetroSetCheckBox_F15ES4.TabStop = False
        Me.MetroSetCheckBox_F15ES4.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_F15ES4.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_F15ES4, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_INSTALL_F15ES4.BackColor = Color.White
        Me.Button_INSTALL_F15ES4.BackgroundImage = CType(resources.GetObject("Button_INSTALL_F15ES4.BackgroundImage"), Image)
        Me.Button_INSTALL_F15ES4.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_INSTALL_F15ES4.Cursor = Cursors.Hand
        Me.Button_INSTALL_F15ES4.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_F15ES4.FlatStyle = FlatStyle.Flat
        Me.Button_INSTALL_F15ES4.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_F15ES4.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_INSTALL_F15ES4.Location = New Point(34, 266)
        Me.Button_INSTALL_F15ES4.Name = "Button_INSTALL_F15ES4"
        Me.Button_INSTALL_F15ES4.Size = New Size(16, 16)
        Me.Button_INSTALL_F15ES4.TabIndex = 1386
        Me.Button_INSTALL_F15ES4.TabStop = False
        Me.Button_INSTALL_F15ES4.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_F15ES4, "Install Module")
        Me.Button_INSTALL_F15ES4.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_F15ES4.BackColor = Color.White
        Me.Button_UNINSTALL_F15ES4.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_F15ES4.BackgroundImage"), Image)
        Me.Button_UNINSTALL_F15ES4.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_UNINSTALL_F15ES4.Cursor = Cursors.Hand
        Me.Button_UNINSTALL_F15ES4.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_F15ES4.FlatStyle = FlatStyle.Flat
        Me.Button_UNINSTALL_F15ES4.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_F15ES4.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_F15ES4.Location = New Point(56, 266)
        Me.Button_UNINSTALL_F15ES4.Name = "Button_UNINSTALL_F15ES4"
        Me.Button_UNINSTALL_F15ES4.Size = New Size(16, 16)
        Me.Button_UNINSTALL_F15ES4.TabIndex = 1387
        Me.Button_UNINSTALL_F15ES4.TabStop = False
        Me.Button_UNINSTALL_F15ES4.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_F15ES4, "Uninstall Module")
        Me.Button_UNINSTALL_F15ES4.UseVisualStyleBackColor = False
        Me.Button_MANUAL_F15ES4.BackColor = Color.White
        Me.Button_MANUAL_F15ES4.BackgroundImage = CType(resources.GetObject("Button_MANUAL_F15ES4.BackgroundImage"), Image)
        Me.Button_MANUAL_F15ES4.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_MANUAL_F15ES4.Cursor = Cursors.Hand
        Me.Button_MANUAL_F15ES4.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_F15ES4.FlatStyle = FlatStyle.Flat
        Me.Button_MANUAL_F15ES4.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_F15ES4.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_MANUAL_F15ES4.Location = New Point(79, 266)
        Me.Button_MANUAL_F15ES4.Name = "Button_MANUAL_F15ES4"
        Me.Button_MANUAL_F15ES4.Size = New Size(16, 16)
        Me.Button_MANUAL_F15ES4.TabIndex = 1388
        Me.Button_MANUAL_F15ES4.TabStop = False
        Me.Button_MANUAL_F15ES4.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_F15ES4, "Module Manuals")
        Me.Button_MANUAL_F15ES4.UseVisualStyleBackColor = False
        Me.Button_SHOP_F15ES4.BackColor = Color.White
        Me.Button_SHOP_F15ES4.BackgroundImage = CType(resources.GetObject("Button_SHOP_F15ES4.BackgroundImage"), Image)
        Me.Button_SHOP_F15ES4.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_SHOP_F15ES4.Cursor = Cursors.Hand
        Me.Button_SHOP_F15ES4.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_F15ES4.FlatStyle = FlatStyle.Flat
        Me.Button_SHOP_F15ES4.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_F15ES4.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_SHOP_F15ES4.Location = New Point(100, 266)
        Me.Button_SHOP_F15ES4.Name = "Button_SHOP_F15ES4"
        Me.Button_SHOP_F15ES4.Size = New Size(16, 16)
        Me.Button_SHOP_F15ES4.TabIndex = 1389
        Me.Button_SHOP_F15ES4.TabStop = False
        Me.Button_SHOP_F15ES4.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_F15ES4, "Module ED E-Shop Page")
        Me.Button_SHOP_F15ES4.UseVisualStyleBackColor = False
        Me.Button_STEAM_F15ES4.BackColor = Color.White
        Me.Button_STEAM_F15ES4.BackgroundImage = CType(resources.GetObject("Button_STEAM_F15ES4.BackgroundImage"), Image)
        Me.Button_STEAM_F15ES4.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_STEAM_F15ES4.Cursor = Cursors.Hand
        Me.Button_STEAM_F15ES4.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F15ES4.FlatStyle = FlatStyle.Flat
        Me.Button_STEAM_F15ES4.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F15ES4.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_STEAM_F15ES4.Location = New Point(121, 266)
        Me.Button_STEAM_F15ES4.Name = "Button_STEAM_F15ES4"
        Me.Button_STEAM_F15ES4.Size = New Size(16, 16)
        Me.Button_STEAM_F15ES4.TabIndex = 1398
        Me.Button_STEAM_F15ES4.TabStop = False
        Me.Button_STEAM_F15ES4.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F15ES4, "Module Steam Shop Page")
        Me.Button_STEAM_F15ES4.UseVisualStyleBackColor = False
        Me.Button_F15ES4.BackColor = SystemColors.Control
        Me.Button_F15ES4.BackgroundImage = My.Resources.Resources.MODULE_F15ES4
        Me.Button_F15ES4.BackgroundImageLayout = ImageLayout.None
        Me.Button_F15ES4.Cursor = Cursors.Hand
        Me.Button_F15ES4.FlatStyle = FlatStyle.Flat
        Me.Button_F15ES4.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_F15ES4.ForeColor = Color.Black
        Me.Button_F15ES4.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_F15ES4.Location = New Point(4, 4)
        Me.Button_F15ES4.Name = "Button_F15ES4"
        Me.Button_F15ES4.Size = New Size(190, 282)
        Me.Button_F15ES4.TabIndex = 1510
        Me.Button_F15ES4.TabStop = False
        Me.Button_F15ES4.Tag = "MODULE"
        Me.Button_F15ES4.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_F15ES4.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_F15ES4, "DCS: F-15E Strike Eagle")
        Me.Button_F15ES4.UseVisualStyleBackColor = False
        Me.Panel_F16CM.Controls.Add(Me.MetroSetCheckBox_F16CM)
        Me.Panel_F16CM.Controls.Add(Me.Button_INSTALL_F16CM)
        Me.Panel_F16CM.Controls.Add(Me.Button_UNINSTALL_F16CM)
        Me.Panel_F16CM.Controls.Add(Me.Button_MANUAL_F16CM)
        Me.Panel_F16CM.Controls.Add(Me.Button_SHOP_F16CM)
        Me.Panel_F16CM.Controls.Add(Me.Button_STEAM_F16C)
        Me.Panel_F16CM.Controls.Add(Me.Button_F16CM)
        Me.Panel_F16CM.Location = New Point(606, 295)
        Me.Panel_F16CM.Name = "Panel_F16CM"
        Me.Panel_F16CM.Size = New Size(195, 286)
        Me.Panel_F16CM.TabIndex = 1546
        Me.Panel_F16CM.Tag = "DCS, Eagle Dynamics, Multi, Digital"
        Me.MetroSetCheckBox_F16CM.BackColor = Color.Transparent
        Me.MetroSetCheckBox_F16CM.BackgroundColor = Color.White
        Me.MetroSetCheckBox_F16CM.BorderColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_F16CM.Checked = False
        Me.MetroSetCheckBox_F16CM.CheckSignColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_F16CM.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_F16CM.Cursor = Cursors.Hand
        Me.MetroSetCheckBox_F16CM.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_F16CM.Font = New Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_F16CM.IsDerivedStyle = True
        Me.MetroSetCheckBox_F16CM.Location = New Point(11, 266)
        Me.MetroSetCheckBox_F16CM.Name = "MetroSetCheckBox_F16CM"
        Me.MetroSetCheckBox_F16CM.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_F16CM.Size = New Size(17, 16)
        Me.MetroSetCheckBox_F16CM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_F16CM.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_F16CM.TabIndex = 1273
        Me.MetroSetCheckBox_F16CM.TabStop = False
        Me.MetroSetCheckBox_F16CM.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_F16CM.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_F16CM, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_INSTALL_F16CM.BackColor = Color.White
        Me.Button_INSTALL_F16CM.BackgroundImage = CType(resources.GetObject("Button_INSTALL_F16CM.BackgroundImage"), Image)
        Me.Button_INSTALL_F16CM.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_INSTALL_F16CM.Cursor = Cursors.Hand
        Me.Button_INSTALL_F16CM.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_F16CM.FlatStyle = FlatStyle.Flat
        Me.Button_INSTALL_F16CM.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_F16CM.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_INSTALL_F16CM.Location = New Point(34, 266)
        Me.Button_INSTALL_F16CM.Name = "Button_INSTALL_F16CM"
        Me.Button_INSTALL_F16CM.Size = New Size(16, 16)
        Me.Button_INSTALL_F16CM.TabIndex = 1288
        Me.Button_INSTALL_F16CM.TabStop = False
        Me.Button_INSTALL_F16CM.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_F16CM, "Install Module")
        Me.Button_INSTALL_F16CM.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_F16CM.BackColor = Color.White
        Me.Button_UNINSTALL_F16CM.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_F16CM.BackgroundImage"), Image)
        Me.Button_UNINSTALL_F16CM.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_UNINSTALL_F16CM.Cursor = Cursors.Hand
        Me.Button_UNINSTALL_F16CM.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_F16CM.FlatStyle = FlatStyle.Flat
        Me.Button_UNINSTALL_F16CM.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_F16CM.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_F16CM.Location = New Point(56, 266)
        Me.Button_UNINSTALL_F16CM.Name = "Button_UNINSTALL_F16CM"
        Me.Button_UNINSTALL_F16CM.Size = New Size(16, 16)
        Me.Button_UNINSTALL_F16CM.TabIndex = 1289
        Me.Button_UNINSTALL_F16CM.TabStop = False
        Me.Button_UNINSTALL_F16CM.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_F16CM, "Uninstall Module")
        Me.Button_UNINSTALL_F16CM.UseVisualStyleBackColor = False
        Me.Button_MANUAL_F16CM.BackColor = Color.White
        Me.Button_MANUAL_F16CM.BackgroundImage = CType(resources.GetObject("Button_MANUAL_F16CM.BackgroundImage"), Image)
        Me.Button_MANUAL_F16CM.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_MANUAL_F16CM.Cursor = Cursors.Hand
        Me.Button_MANUAL_F16CM.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_F16CM.FlatStyle = FlatStyle.Flat
        Me.Button_MANUAL_F16CM.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_F16CM.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_MANUAL_F16CM.Location = New Point(79, 266)
        Me.Button_MANUAL_F16CM.Name = "Button_MANUAL_F16CM"
        Me.Button_MANUAL_F16CM.Size = New Size(16, 16)
        Me.Button_MANUAL_F16CM.TabIndex = 1290
        Me.Button_MANUAL_F16CM.TabStop = False
        Me.Button_MANUAL_F16CM.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_F16CM, "Module Manuals")
        Me.Button_MANUAL_F16CM.UseVisualStyleBackColor = False
        Me.Button_SHOP_F16CM.BackColor = Color.White
        Me.Button_SHOP_F16CM.BackgroundImage = CType(resources.GetObject("Button_SHOP_F16CM.BackgroundImage"), Image)
        Me.Button_SHOP_F16CM.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_SHOP_F16CM.Cursor = Cursors.Hand
        Me.Button_SHOP_F16CM.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_F16CM.FlatStyle = FlatStyle.Flat
        Me.Button_SHOP_F16CM.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_F16CM.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_SHOP_F16CM.Location = New Point(102, 266)
        Me.Button_SHOP_F16CM.Name = "Button_SHOP_F16CM"
        Me.Button_SHOP_F16CM.Size = New Size(16, 16)
        Me.Button_SHOP_F16CM.TabIndex = 1291
        Me.Button_SHOP_F16CM.TabStop = False
        Me.Button_SHOP_F16CM.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_F16CM, "Module ED E-Shop Page")
        Me.Button_SHOP_F16CM.UseVisualStyleBackColor = False
        Me.Button_STEAM_F16C.BackColor = Color.White
        Me.Button_STEAM_F16C.BackgroundImage = CType(resources.GetObject("Button_STEAM_F16C.BackgroundImage"), Image)
        Me.Button_STEAM_F16C.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_STEAM_F16C.Cursor = Cursors.Hand
        Me.Button_STEAM_F16C.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F16C.FlatStyle = FlatStyle.Flat
        Me.Button_STEAM_F16C.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F16C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_STEAM_F16C.Location = New Point(124, 266)
        Me.Button_STEAM_F16C.Name = "Button_STEAM_F16C"
        Me.Button_STEAM_F16C.Size = New Size(16, 16)
        Me.Button_STEAM_F16C.TabIndex = 1399
        Me.Button_STEAM_F16C.TabStop = False
        Me.Button_STEAM_F16C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F16C, "Module Steam Shop Page")
        Me.Button_STEAM_F16C.UseVisualStyleBackColor = False
        Me.Button_F16CM.BackColor = SystemColors.Control
        Me.Button_F16CM.BackgroundImage = My.Resources.Resources.MODULE_F16CM
        Me.Button_F16CM.BackgroundImageLayout = ImageLayout.None
        Me.Button_F16CM.Cursor = Cursors.Hand
        Me.Button_F16CM.FlatStyle = FlatStyle.Flat
        Me.Button_F16CM.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_F16CM.ForeColor = Color.Black
        Me.Button_F16CM.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_F16CM.Location = New Point(4, 4)
        Me.Button_F16CM.Name = "Button_F16CM"
        Me.Button_F16CM.Size = New Size(190, 282)
        Me.Button_F16CM.TabIndex = 1511
        Me.Button_F16CM.TabStop = False
        Me.Button_F16CM.Tag = "MODULE"
        Me.Button_F16CM.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_F16CM.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_F16CM, "DCS: F-16CM Viper")
        Me.Button_F16CM.UseVisualStyleBackColor = False
        Me.Panel_F18C.Controls.Add(Me.Button_INSTALL_FA18C)
        Me.Panel_F18C.Controls.Add(Me.Button_UNINSTALL_FA18C)
        Me.Panel_F18C.Controls.Add(Me.Button_MANUAL_FA18C)
        Me.Panel_F18C.Controls.Add(Me.Button_SHOP_FA18C)
        Me.Panel_F18C.Controls.Add(Me.MetroSetCheckBox_FA18C)
        Me.Panel_F18C.Controls.Add(Me.Button_STEAM_FA18C)
        Me.Panel_F18C.Controls.Add(Me.Button_FA18C)
        Me.Panel_F18C.Location = New Point(807, 295)
        Me.Panel_F18C.Name = "Panel_F18C"
        Me.Panel_F18C.Size = New Size(195, 286)
        Me.Panel_F18C.TabIndex = 1545
        Me.Panel_F18C.Tag = "DCS, Eagle Dynamics, Multi, Digital"
        Me.Button_INSTALL_FA18C.BackColor = Color.White
        Me.Button_INSTALL_FA18C.BackgroundImage = CType(resources.GetObject("Button_INSTALL_FA18C.BackgroundImage"), Image)
        Me.Button_INSTALL_FA18C.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_INSTALL_FA18C.Cursor = Cursors.Hand
        Me.Button_INSTALL_FA18C.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_FA18C.FlatStyle = FlatStyle.Flat
        Me.Button_INSTALL_FA18C.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_FA18C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_INSTALL_FA18C.Location = New Point(34, 265)
        Me.Button_INSTALL_FA18C.Name = "Button_INSTALL_FA18C"
        Me.Button_INSTALL_FA18C.Size = New Size(16, 16)
        Me.Button_INSTALL_FA18C.TabIndex = 1276
        Me.Button_INSTALL_FA18C.TabStop = False
        Me.Button_INSTALL_FA18C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_FA18C, "Install Module")
        Me.Button_INSTALL_FA18C.UseVisualStyleBackColor = False
        Me.Button_UNINSTALL_FA18C.BackColor = Color.White
        Me.Button_UNINSTALL_FA18C.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_FA18C.BackgroundImage"), Image)
        Me.Button_UNINSTALL_FA18C.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_UNINSTALL_FA18C.Cursor = Cursors.Hand
        Me.Button_UNINSTALL_FA18C.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_FA18C.FlatStyle = FlatStyle.Flat
        Me.Button_UNINSTALL_FA18C.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_FA18C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_FA18C.Location = New Point(56, 265)
        Me.Button_UNINSTALL_FA18C.Name = "Button_UNINSTALL_FA18C"
        Me.Button_UNINSTALL_FA18C.Size = New Size(16, 16)
        Me.Button_UNINSTALL_FA18C.TabIndex = 1277
        Me.Button_UNINSTALL_FA18C.TabStop = False
        Me.Button_UNINSTALL_FA18C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_FA18C, "Uninstall Module")
        Me.Button_UNINSTALL_FA18C.UseVisualStyleBackColor = False
        Me.Button_MANUAL_FA18C.BackColor = Color.White
        Me.Button_MANUAL_FA18C.BackgroundImage = CType(resources.GetObject("Button_MANUAL_FA18C.BackgroundImage"), Image)
        Me.Button_MANUAL_FA18C.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_MANUAL_FA18C.Cursor = Cursors.Hand
        Me.Button_MANUAL_FA18C.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_FA18C.FlatStyle = FlatStyle.Flat
        Me.Button_MANUAL_FA18C.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_FA18C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_MANUAL_FA18C.Location = New Point(79, 265)
        Me.Button_MANUAL_FA18C.Name = "Button_MANUAL_FA18C"
        Me.Button_MANUAL_FA18C.Size = New Size(16, 16)
        Me.Button_MANUAL_FA18C.TabIndex = 1278
        Me.Button_MANUAL_FA18C.TabStop = False
        Me.Button_MANUAL_FA18C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_FA18C, "Module Manuals")
        Me.Button_MANUAL_FA18C.UseVisualStyleBackColor = False
        Me.Button_SHOP_FA18C.BackColor = Color.White
        Me.Button_SHOP_FA18C.BackgroundImage = CType(resources.GetObject("Button_SHOP_FA18C.BackgroundImage"), Image)
        Me.Button_SHOP_FA18C.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_SHOP_FA18C.Cursor = Cursors.Hand
        Me.Button_SHOP_FA18C.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_FA18C.FlatStyle = FlatStyle.Flat
        Me.Button_SHOP_FA18C.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_FA18C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_SHOP_FA18C.Location = New Point(102, 265)
        Me.Button_SHOP_FA18C.Name = "Button_SHOP_FA18C"
        Me.Button_SHOP_FA18C.Size = New Size(16, 16)
        Me.Button_SHOP_FA18C.TabIndex = 1279
        Me.Button_SHOP_FA18C.TabStop = False
        Me.Button_SHOP_FA18C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_FA18C, "Module ED E-Shop Page")
        Me.Button_SHOP_FA18C.UseVisualStyleBackColor = False
        Me.MetroSetCheckBox_FA18C.BackColor = Color.Transparent
        Me.MetroSetCheckBox_FA18C.BackgroundColor = Color.White
        Me.MetroSetCheckBox_FA18C.BorderColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_FA18C.Checked = False
        Me.MetroSetCheckBox_FA18C.CheckSignColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_FA18C.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_FA18C.Cursor = Cursors.Hand
        Me.MetroSetCheckBox_FA18C.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_FA18C.Font = New Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_FA18C.IsDerivedStyle = True
        Me.MetroSetCheckBox_FA18C.Location = New Point(11, 265)
        Me.MetroSetCheckBox_FA18C.Name = "MetroSetCheckBox_FA18C"
        Me.MetroSetCheckBox_FA18C.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_FA18C.Size = New Size(17, 16)
        Me.MetroSetCheckBox_FA18C.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_FA18C.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_FA18C.TabIndex = 1265
        Me.MetroSetCheckBox_FA18C.TabStop = False
        Me.MetroSetCheckBox_FA18C.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_FA18C.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_FA18C, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_STEAM_FA18C.BackColor = Color.White
        Me.Button_STEAM_FA18C.BackgroundImage = CType(resources.GetObject("Button_STEAM_FA18C.BackgroundImage"), Image)
        Me.Button_STEAM_FA18C.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_STEAM_FA18C.Cursor = Cursors.Hand
        Me.Button_STEAM_FA18C.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FA18C.FlatStyle = FlatStyle.Flat
        Me.Button_STEAM_FA18C.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FA18C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_STEAM_FA18C.Location = New Point(123, 266)
        Me.Button_STEAM_FA18C.Name = "Button_STEAM_FA18C"
        Me.Button_STEAM_FA18C.Size = New Size(16, 16)
        Me.Button_STEAM_FA18C.TabIndex = 1400
        Me.Button_STEAM_FA18C.TabStop = False
        Me.Button_STEAM_FA18C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FA18C, "Module Steam Shop Page")
        Me.Button_STEAM_FA18C.UseVisualStyleBackColor = False
        Me.Button_FA18C.BackColor = SystemColors.Control
        Me.Button_FA18C.BackgroundImage = My.Resources.Resources.MODULE_FA18C
        Me.Button_FA18C.BackgroundImageLayout = ImageLayout.None
        Me.Button_FA18C.Cursor = Cursors.Hand
        Me.Button_FA18C.FlatStyle = FlatStyle.Flat
        Me.Button_FA18C.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_FA18C.ForeColor = Color.Black
        Me.Button_FA18C.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_FA18C.Location = New Point(4, 4)
        Me.Button_FA18C.Name = "Button_FA18C"
        Me.Button_FA18C.Size = New Size(190, 282)
        Me.Button_FA18C.TabIndex = 1512
        Me.Button_FA18C.TabStop = False
        Me.Button_FA18C.Tag = "MODULE"
        Me.Button_FA18C.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_FA18C.TextAlign = ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_FA18C, "DCS: F/A-18C Hornet")
        Me.Button_FA18C.UseVisualStyleBackColor = False
        Me.Panel_F5E.Controls.Add(Me.MetroSetCheckBox_F5E)
        Me.Panel_F5E.Controls.Add(Me.Button_INSTALL_F5E)
        Me.Panel_F5E.Controls.Add(Me.Button_UNINSTALL_F5E)
        Me.Panel_F5E.Controls.Add(Me.Button_MANUAL_F5E)
        Me.Panel_F5E.Controls.Add(Me.Button_SHOP_F5E)
        Me.Panel_F5E.Controls.Add(Me.Button_STEAM_F5E)
        Me.Panel_F5E.Controls.Add(Me.Button_F5E3)
        Me.Panel_F5E.Location = New Point(1008, 295)
        Me.Panel_F5E.Name = "Panel_F5E"
        Me.Panel_F5E.Size = New Size(195, 286)
        Me.Panel_F5E.TabIndex = 1544
        Me.Panel_F5E.Tag = "DCS, Belsimtek, Fighter, PostWar, MAC"
        Me.MetroSetCheckBox_F5E.BackColor = Color.Transparent
        Me.MetroSetCheckBox_F5E.BackgroundColor = Color.White
        Me.MetroSetCheckBox_F5E.BorderColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_F5E.Checked = False
        Me.MetroSetCheckBox_F5E.CheckSignColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_F5E.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_F5E.Cursor = Cursors.Hand
        Me.MetroSetCheckBox_F5E.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_F5E.Font = New Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_F5E.IsDerivedStyle = True
        Me.MetroSetCheckBox_F5E.Location = New Point(11, 266)
        Me.MetroSetCheckBox_F5E.Name = "MetroSetCheckBox_F5E"
        Me.MetroSetCheckBox_F5E.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_F5E.Size = New Size(17, 16)
        Me.MetroSetCheckBox_F5E.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_F5E.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_F5E.TabIndex = 1274
        Me.MetroSetCheckBox_F5E.TabStop = False
        Me.MetroSetCheckBox_F5E.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_F5E.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_F5E, "Select Module for Multiple Modules Install / Uninstall")
        Me.Button_INSTALL_F5E.BackColor = Color.White
        Me.Button_INSTALL_F5E.BackgroundImage = CType(resources.GetObject("Button_INSTALL_F5E.BackgroundImage"), Image)
        Me.Button_INSTALL_F5E.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button_INSTALL_F5E.Cursor = Cursors.Hand
        Me.Button_INSTALL_F5E.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_F5E.FlatStyle = FlatStyle.Flat
        Me.Button_INSTALL_F5E.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_F5E.ImageAlign = ContentAlignment.MiddleRight
        Me.Button_INSTALL_F5E.Location = New Point(34, 266)
        Me.Button_INSTALL_F5E.Name = "Button_INSTALL_F5E"
        Me.Button_INSTALL_F5E.Size = New Size(16, 16)
        Me.Button_INSTALL_F5E.TabIndex = 1292
        Me.Button_INSTALL_F5E.TabStop = False
    End Sub

End Class
