Imports System.ComponentModel
Imports System.Reflection
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math
Imports System.Net.Security
Imports MetroSet_UI.Forms
Imports System.IO.Compression
Imports System.Media
Imports MetroSet_UI.Components
Imports System.Management
Partial Public Class Form_Main
    Inherits MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(Form_Main))
        Me.Button_UNINSTALL_CPN_A10C_RF162.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_A10C_RF162.Name = "Button_UNINSTALL_CPN_A10C_RF162"
        Me.Button_UNINSTALL_CPN_A10C_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_A10C_RF162.TabIndex = 1271
        Me.Button_UNINSTALL_CPN_A10C_RF162.TabStop = False
        Me.Button_UNINSTALL_CPN_A10C_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_A10C_RF162, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_A10C_RF162.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_A10C_RF162
        '
        Me.Button_MANUAL_CPN_A10C_RF162.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_A10C_RF162.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_A10C_RF162.BackgroundImage"),System.Drawing.Image)
        Me.Button_MANUAL_CPN_A10C_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_A10C_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_A10C_RF162.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_A10C_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_A10C_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_MANUAL_CPN_A10C_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_A10C_RF162.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_A10C_RF162.Name = "Button_MANUAL_CPN_A10C_RF162"
        Me.Button_MANUAL_CPN_A10C_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_A10C_RF162.TabIndex = 1272
        Me.Button_MANUAL_CPN_A10C_RF162.TabStop = False
        Me.Button_MANUAL_CPN_A10C_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_A10C_RF162, "Module Manuals")
        Me.Button_MANUAL_CPN_A10C_RF162.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_A10C_RF162
        '
        Me.Button_SHOP_CPN_A10C_RF162.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_A10C_RF162.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_A10C_RF162.BackgroundImage"),System.Drawing.Image)
        Me.Button_SHOP_CPN_A10C_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_A10C_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_A10C_RF162.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_A10C_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_A10C_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_SHOP_CPN_A10C_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_A10C_RF162.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_A10C_RF162.Name = "Button_SHOP_CPN_A10C_RF162"
        Me.Button_SHOP_CPN_A10C_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_A10C_RF162.TabIndex = 1273
        Me.Button_SHOP_CPN_A10C_RF162.TabStop = False
        Me.Button_SHOP_CPN_A10C_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_A10C_RF162, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_A10C_RF162.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_A10C_RF162
        '
        Me.MetroSetCheckBox_CPN_A10C_RF162.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_A10C_RF162.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_A10C_RF162.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155,Byte),Integer), CType(CType(155,Byte),Integer), CType(CType(155,Byte),Integer))
        Me.MetroSetCheckBox_CPN_A10C_RF162.Checked = false
        Me.MetroSetCheckBox_CPN_A10C_RF162.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65,Byte),Integer), CType(CType(177,Byte),Integer), CType(CType(225,Byte),Integer))
        Me.MetroSetCheckBox_CPN_A10C_RF162.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_A10C_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_A10C_RF162.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205,Byte),Integer), CType(CType(205,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.MetroSetCheckBox_CPN_A10C_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!)
        Me.MetroSetCheckBox_CPN_A10C_RF162.IsDerivedStyle = true
        Me.MetroSetCheckBox_CPN_A10C_RF162.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_A10C_RF162.Name = "MetroSetCheckBox_CPN_A10C_RF162"
        Me.MetroSetCheckBox_CPN_A10C_RF162.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_A10C_RF162.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_A10C_RF162.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_A10C_RF162.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_A10C_RF162.TabIndex = 1269
        Me.MetroSetCheckBox_CPN_A10C_RF162.TabStop = false
        Me.MetroSetCheckBox_CPN_A10C_RF162.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_A10C_RF162.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_A10C_RF162, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_10AC_RF162
        '
        Me.Button_STEAM_10AC_RF162.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_10AC_RF162.BackgroundImage = CType(resources.GetObject("Button_STEAM_10AC_RF162.BackgroundImage"),System.Drawing.Image)
        Me.Button_STEAM_10AC_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_10AC_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_10AC_RF162.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_10AC_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_10AC_RF162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_STEAM_10AC_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_10AC_RF162.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_10AC_RF162.Name = "Button_STEAM_10AC_RF162"
        Me.Button_STEAM_10AC_RF162.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_10AC_RF162.TabIndex = 1608
        Me.Button_STEAM_10AC_RF162.TabStop = False
        Me.Button_STEAM_10AC_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_10AC_RF162, "Module Steam Shop Page")
        Me.Button_STEAM_10AC_RF162.UseVisualStyleBackColor = False
        '
        'Button_CPN_A10C_RF162
        '
        Me.Button_CPN_A10C_RF162.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_A10C_RF162.BackgroundImage = My.Resources.Resources.MODULE_CPN_A10C_RF162
        Me.Button_CPN_A10C_RF162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_A10C_RF162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_A10C_RF162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_A10C_RF162.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Button_CPN_A10C_RF162.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_A10C_RF162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_A10C_RF162.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_A10C_RF162.Name = "Button_CPN_A10C_RF162"
        Me.Button_CPN_A10C_RF162.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_A10C_RF162.TabIndex = 1694
        Me.Button_CPN_A10C_RF162.TabStop = false
        Me.Button_CPN_A10C_RF162.Tag = "MODULE"
        Me.Button_CPN_A10C_RF162.Text = "- STATUS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- DEVELOPER"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_A10C_RF162.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_A10C_RF162, "DCS: Red Flag 16-2 (A-10C) Campaign")
        Me.Button_CPN_A10C_RF162.UseVisualStyleBackColor = False
        '
        'Panel_CPN_A10C_BFT
        '
        Me.Panel_CPN_A10C_BFT.Controls.Add(Me.Button_INSTALL_CPN_A10C_BFT)
        Me.Panel_CPN_A10C_BFT.Controls.Add(Me.Button_UNINSTALL_CPN_A10C_BFT)
        Me.Panel_CPN_A10C_BFT.Controls.Add(Me.Button_MANUAL_CPN_A10C_BFT)
        Me.Panel_CPN_A10C_BFT.Controls.Add(Me.Button_SHOP_CPN_A10C_BFT)
        Me.Panel_CPN_A10C_BFT.Controls.Add(Me.MetroSetCheckBox_CPN_A10C_BFT)
        Me.Panel_CPN_A10C_BFT.Controls.Add(Me.Button_STEAM_A10C_BFT)
        Me.Panel_CPN_A10C_BFT.Controls.Add(Me.Button_CPN_A10C_BFT)
        Me.Panel_CPN_A10C_BFT.Location = New System.Drawing.Point(1008, 3)
        Me.Panel_CPN_A10C_BFT.Name = "Panel_CPN_A10C_BFT"
        Me.Panel_CPN_A10C_BFT.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_A10C_BFT.TabIndex = 1796
        Me.Panel_CPN_A10C_BFT.Tag = "DCS, A10C, NTTR, MapleFlag, Digital"
        '
        'Button_INSTALL_CPN_A10C_BFT
        '
        Me.Button_INSTALL_CPN_A10C_BFT.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_A10C_BFT.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_A10C_BFT.BackgroundImage"),System.Drawing.Image)
        Me.Button_INSTALL_CPN_A10C_BFT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_A10C_BFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_A10C_BFT.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_A10C_BFT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_A10C_BFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_INSTALL_CPN_A10C_BFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_A10C_BFT.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_A10C_BFT.Name = "Button_INSTALL_CPN_A10C_BFT"
        Me.Button_INSTALL_CPN_A10C_BFT.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_A10C_BFT.TabIndex = 1276
        Me.Button_INSTALL_CPN_A10C_BFT.TabStop = False
        Me.Button_INSTALL_CPN_A10C_BFT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_A10C_BFT, "Install Module")
        Me.Button_INSTALL_CPN_A10C_BFT.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_A10C_BFT
        '
        Me.Button_UNINSTALL_CPN_A10C_BFT.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_A10C_BFT.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_A10C_BFT.BackgroundImage"),System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_A10C_BFT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_A10C_BFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_A10C_BFT.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_A10C_BFT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_A10C_BFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_UNINSTALL_CPN_A10C_BFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_A10C_BFT.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_A10C_BFT.Name = "Button_UNINSTALL_CPN_A10C_BFT"
        Me.Button_UNINSTALL_CPN_A10C_BFT.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_A10C_BFT.TabIndex = 1277
        Me.Button_UNINSTALL_CPN_A10C_BFT.TabStop = False
        Me.Button_UNINSTALL_CPN_A10C_BFT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_A10C_BFT, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_A10C_BFT.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_A10C_BFT
        '
        Me.Button_MANUAL_CPN_A10C_BFT.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_A10C_BFT.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_A10C_BFT.BackgroundImage"),System.Drawing.Image)
        Me.Button_MANUAL_CPN_A10C_BFT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_A10C_BFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_A10C_BFT.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_A10C_BFT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_A10C_BFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_MANUAL_CPN_A10C_BFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_A10C_BFT.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_A10C_BFT.Name = "Button_MANUAL_CPN_A10C_BFT"
        Me.Button_MANUAL_CPN_A10C_BFT.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_A10C_BFT.TabIndex = 1278
        Me.Button_MANUAL_CPN_A10C_BFT.TabStop = False
        Me.Button_MANUAL_CPN_A10C_BFT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_A10C_BFT, "Module Manuals")
        Me.Button_MANUAL_CPN_A10C_BFT.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_A10C_BFT
        '
        Me.Button_SHOP_CPN_A10C_BFT.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_A10C_BFT.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_A10C_BFT.BackgroundImage"),System.Drawing.Image)
        Me.Button_SHOP_CPN_A10C_BFT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_A10C_BFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_A10C_BFT.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_A10C_BFT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_A10C_BFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_SHOP_CPN_A10C_BFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_A10C_BFT.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_A10C_BFT.Name = "Button_SHOP_CPN_A10C_BFT"
        Me.Button_SHOP_CPN_A10C_BFT.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_A10C_BFT.TabIndex = 1279
        Me.Button_SHOP_CPN_A10C_BFT.TabStop = False
        Me.Button_SHOP_CPN_A10C_BFT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_A10C_BFT, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_A10C_BFT.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_A10C_BFT
        '
        Me.MetroSetCheckBox_CPN_A10C_BFT.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_A10C_BFT.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_A10C_BFT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155,Byte),Integer), CType(CType(155,Byte),Integer), CType(CType(155,Byte),Integer))
        Me.MetroSetCheckBox_CPN_A10C_BFT.Checked = false
        Me.MetroSetCheckBox_CPN_A10C_BFT.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65,Byte),Integer), CType(CType(177,Byte),Integer), CType(CType(225,Byte),Integer))
        Me.MetroSetCheckBox_CPN_A10C_BFT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_A10C_BFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_A10C_BFT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205,Byte),Integer), CType(CType(205,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.MetroSetCheckBox_CPN_A10C_BFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!)
        Me.MetroSetCheckBox_CPN_A10C_BFT.IsDerivedStyle = true
        Me.MetroSetCheckBox_CPN_A10C_BFT.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_A10C_BFT.Name = "MetroSetCheckBox_CPN_A10C_BFT"
        Me.MetroSetCheckBox_CPN_A10C_BFT.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_A10C_BFT.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_A10C_BFT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_A10C_BFT.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_A10C_BFT.TabIndex = 1275
        Me.MetroSetCheckBox_CPN_A10C_BFT.TabStop = false
        Me.MetroSetCheckBox_CPN_A10C_BFT.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_A10C_BFT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_A10C_BFT, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_A10C_BFT
        '
        Me.Button_STEAM_A10C_BFT.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_A10C_BFT.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10C_BFT.BackgroundImage"),System.Drawing.Image)
        Me.Button_STEAM_A10C_BFT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_A10C_BFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_A10C_BFT.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_A10C_BFT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_A10C_BFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_STEAM_A10C_BFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_A10C_BFT.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_A10C_BFT.Name = "Button_STEAM_A10C_BFT"
        Me.Button_STEAM_A10C_BFT.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_A10C_BFT.TabIndex = 1609
        Me.Button_STEAM_A10C_BFT.TabStop = False
        Me.Button_STEAM_A10C_BFT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_A10C_BFT, "Module Steam Shop Page")
        Me.Button_STEAM_A10C_BFT.UseVisualStyleBackColor = False
        '
        'Button_CPN_A10C_BFT
        '
        Me.Button_CPN_A10C_BFT.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_A10C_BFT.BackgroundImage = My.Resources.Resources.MODULE_CPN_A10C_BFT
        Me.Button_CPN_A10C_BFT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_A10C_BFT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_A10C_BFT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_A10C_BFT.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Button_CPN_A10C_BFT.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_A10C_BFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_A10C_BFT.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_A10C_BFT.Name = "Button_CPN_A10C_BFT"
        Me.Button_CPN_A10C_BFT.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_A10C_BFT.TabIndex = 1695
        Me.Button_CPN_A10C_BFT.TabStop = false
        Me.Button_CPN_A10C_BFT.Tag = "MODULE"
        Me.Button_CPN_A10C_BFT.Text = "- STATUS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- DEVELOPER"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_A10C_BFT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_A10C_BFT, "DCS: Basic Flight Training (A-10C) Campaign")
        Me.Button_CPN_A10C_BFT.UseVisualStyleBackColor = False
        '
        'Panel_CPN_P51D_HS
        '
        Me.Panel_CPN_P51D_HS.Controls.Add(Me.Button_INSTALL_CPN_P51D_HS)
        Me.Panel_CPN_P51D_HS.Controls.Add(Me.Button_UNINSTALL_CPN_P51D_HS)
        Me.Panel_CPN_P51D_HS.Controls.Add(Me.Button_MANUAL_CPN_P51D_HS)
        Me.Panel_CPN_P51D_HS.Controls.Add(Me.Button_SHOP_CPN_P51D_HS)
        Me.Panel_CPN_P51D_HS.Controls.Add(Me.MetroSetCheckBox_CPN_P51D_HS)
        Me.Panel_CPN_P51D_HS.Controls.Add(Me.Button_STEAM_P51D_HSC)
        Me.Panel_CPN_P51D_HS.Controls.Add(Me.Button_CPN_P51D_HS)
        Me.Panel_CPN_P51D_HS.Location = New System.Drawing.Point(3, 295)
        Me.Panel_CPN_P51D_HS.Name = "Panel_CPN_P51D_HS"
        Me.Panel_CPN_P51D_HS.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_P51D_HS.TabIndex = 1795
        Me.Panel_CPN_P51D_HS.Tag = "DCS, P51D, CAUCASUS, DK, Digital"
        '
        'Button_INSTALL_CPN_P51D_HS
        '
        Me.Button_INSTALL_CPN_P51D_HS.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_P51D_HS.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_P51D_HS.BackgroundImage"),System.Drawing.Image)
        Me.Button_INSTALL_CPN_P51D_HS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_P51D_HS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_P51D_HS.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_P51D_HS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_P51D_HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_INSTALL_CPN_P51D_HS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_P51D_HS.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_P51D_HS.Name = "Button_INSTALL_CPN_P51D_HS"
        Me.Button_INSTALL_CPN_P51D_HS.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_P51D_HS.TabIndex = 1282
        Me.Button_INSTALL_CPN_P51D_HS.TabStop = False
        Me.Button_INSTALL_CPN_P51D_HS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_P51D_HS, "Install Module")
        Me.Button_INSTALL_CPN_P51D_HS.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_P51D_HS
        '
        Me.Button_UNINSTALL_CPN_P51D_HS.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_P51D_HS.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_P51D_HS.BackgroundImage"),System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_P51D_HS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_P51D_HS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_P51D_HS.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_P51D_HS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_P51D_HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_UNINSTALL_CPN_P51D_HS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_P51D_HS.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_P51D_HS.Name = "Button_UNINSTALL_CPN_P51D_HS"
        Me.Button_UNINSTALL_CPN_P51D_HS.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_P51D_HS.TabIndex = 1283
        Me.Button_UNINSTALL_CPN_P51D_HS.TabStop = False
        Me.Button_UNINSTALL_CPN_P51D_HS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_P51D_HS, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_P51D_HS.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_P51D_HS
        '
        Me.Button_MANUAL_CPN_P51D_HS.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_P51D_HS.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_P51D_HS.BackgroundImage"),System.Drawing.Image)
        Me.Button_MANUAL_CPN_P51D_HS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_P51D_HS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_P51D_HS.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_P51D_HS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_P51D_HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_MANUAL_CPN_P51D_HS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_P51D_HS.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_P51D_HS.Name = "Button_MANUAL_CPN_P51D_HS"
        Me.Button_MANUAL_CPN_P51D_HS.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_P51D_HS.TabIndex = 1284
        Me.Button_MANUAL_CPN_P51D_HS.TabStop = False
        Me.Button_MANUAL_CPN_P51D_HS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_P51D_HS, "Module Manuals")
        Me.Button_MANUAL_CPN_P51D_HS.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_P51D_HS
        '
        Me.Button_SHOP_CPN_P51D_HS.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_P51D_HS.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_P51D_HS.BackgroundImage"),System.Drawing.Image)
        Me.Button_SHOP_CPN_P51D_HS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_P51D_HS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_P51D_HS.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_P51D_HS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_P51D_HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_SHOP_CPN_P51D_HS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_P51D_HS.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_P51D_HS.Name = "Button_SHOP_CPN_P51D_HS"
        Me.Button_SHOP_CPN_P51D_HS.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_P51D_HS.TabIndex = 1285
        Me.Button_SHOP_CPN_P51D_HS.TabStop = False
        Me.Button_SHOP_CPN_P51D_HS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_P51D_HS, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_P51D_HS.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_P51D_HS
        '
        Me.MetroSetCheckBox_CPN_P51D_HS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_P51D_HS.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_P51D_HS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155,Byte),Integer), CType(CType(155,Byte),Integer), CType(CType(155,Byte),Integer))
        Me.MetroSetCheckBox_CPN_P51D_HS.Checked = false
        Me.MetroSetCheckBox_CPN_P51D_HS.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65,Byte),Integer), CType(CType(177,Byte),Integer), CType(CType(225,Byte),Integer))
        Me.MetroSetCheckBox_CPN_P51D_HS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_P51D_HS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_P51D_HS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205,Byte),Integer), CType(CType(205,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.MetroSetCheckBox_CPN_P51D_HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!)
        Me.MetroSetCheckBox_CPN_P51D_HS.IsDerivedStyle = true
        Me.MetroSetCheckBox_CPN_P51D_HS.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_P51D_HS.Name = "MetroSetCheckBox_CPN_P51D_HS"
        Me.MetroSetCheckBox_CPN_P51D_HS.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_P51D_HS.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_P51D_HS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_P51D_HS.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_P51D_HS.TabIndex = 1281
        Me.MetroSetCheckBox_CPN_P51D_HS.TabStop = false
        Me.MetroSetCheckBox_CPN_P51D_HS.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_P51D_HS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_P51D_HS, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_P51D_HSC
        '
        Me.Button_STEAM_P51D_HSC.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_P51D_HSC.BackgroundImage = CType(resources.GetObject("Button_STEAM_P51D_HSC.BackgroundImage"),System.Drawing.Image)
        Me.Button_STEAM_P51D_HSC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_P51D_HSC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_P51D_HSC.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_P51D_HSC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_P51D_HSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_STEAM_P51D_HSC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_P51D_HSC.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_P51D_HSC.Name = "Button_STEAM_P51D_HSC"
        Me.Button_STEAM_P51D_HSC.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_P51D_HSC.TabIndex = 1610
        Me.Button_STEAM_P51D_HSC.TabStop = False
        Me.Button_STEAM_P51D_HSC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_P51D_HSC, "Module Steam Shop Page")
        Me.Button_STEAM_P51D_HSC.UseVisualStyleBackColor = False
        '
        'Button_CPN_P51D_HS
        '
        Me.Button_CPN_P51D_HS.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_P51D_HS.BackgroundImage = My.Resources.Resources.MODULE_CPN_P51D_HSC
        Me.Button_CPN_P51D_HS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_P51D_HS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_P51D_HS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_P51D_HS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Button_CPN_P51D_HS.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_P51D_HS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_P51D_HS.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_P51D_HS.Name = "Button_CPN_P51D_HS"
        Me.Button_CPN_P51D_HS.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_P51D_HS.TabIndex = 1696
        Me.Button_CPN_P51D_HS.TabStop = false
        Me.Button_CPN_P51D_HS.Tag = "MODULE"
        Me.Button_CPN_P51D_HS.Text = "- STATUS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- DEVELOPER"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_P51D_HS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_P51D_HS, "DCS: The High Stakes (P-51D) Campaign")
        Me.Button_CPN_P51D_HS.UseVisualStyleBackColor = False
        '
        'Panel_CPN_MULTI_TMR
        '
        Me.Panel_CPN_MULTI_TMR.Controls.Add(Me.Button_INSTALL_CPN_DUAL_TMR)
        Me.Panel_CPN_MULTI_TMR.Controls.Add(Me.Button_UNINSTALL_CPN_DUAL_TMR)
        Me.Panel_CPN_MULTI_TMR.Controls.Add(Me.Button_MANUAL_CPN_DUAL_TMR)
        Me.Panel_CPN_MULTI_TMR.Controls.Add(Me.Button_SHOP_CPN_DUAL_TMR)
        Me.Panel_CPN_MULTI_TMR.Controls.Add(Me.MetroSetCheckBox_CPN_DUAL_TMR)
        Me.Panel_CPN_MULTI_TMR.Controls.Add(Me.Button_STEAM_DUAL_TMR)
        Me.Panel_CPN_MULTI_TMR.Controls.Add(Me.Button_CPN_DUAL_TMR)
        Me.Panel_CPN_MULTI_TMR.Location = New System.Drawing.Point(204, 295)
        Me.Panel_CPN_MULTI_TMR.Name = "Panel_CPN_MULTI_TMR"
        Me.Panel_CPN_MULTI_TMR.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_MULTI_TMR.TabIndex = 1794
        Me.Panel_CPN_MULTI_TMR.Tag = "DCS, MULTI01, CAUCASUS, Apache600, PostWar"
        '
        'Button_INSTALL_CPN_DUAL_TMR
        '
        Me.Button_INSTALL_CPN_DUAL_TMR.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_DUAL_TMR.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_DUAL_TMR.BackgroundImage"),System.Drawing.Image)
        Me.Button_INSTALL_CPN_DUAL_TMR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_DUAL_TMR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_DUAL_TMR.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_DUAL_TMR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_DUAL_TMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_INSTALL_CPN_DUAL_TMR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_DUAL_TMR.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_DUAL_TMR.Name = "Button_INSTALL_CPN_DUAL_TMR"
        Me.Button_INSTALL_CPN_DUAL_TMR.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_DUAL_TMR.TabIndex = 1288
        Me.Button_INSTALL_CPN_DUAL_TMR.TabStop = False
        Me.Button_INSTALL_CPN_DUAL_TMR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_DUAL_TMR, "Install Module")
        Me.Button_INSTALL_CPN_DUAL_TMR.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_DUAL_TMR
        '
        Me.Button_UNINSTALL_CPN_DUAL_TMR.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_DUAL_TMR.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_DUAL_TMR.BackgroundImage"),System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_DUAL_TMR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_DUAL_TMR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_DUAL_TMR.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_DUAL_TMR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_DUAL_TMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_UNINSTALL_CPN_DUAL_TMR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_DUAL_TMR.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_DUAL_TMR.Name = "Button_UNINSTALL_CPN_DUAL_TMR"
        Me.Button_UNINSTALL_CPN_DUAL_TMR.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_DUAL_TMR.TabIndex = 1289
        Me.Button_UNINSTALL_CPN_DUAL_TMR.TabStop = False
        Me.Button_UNINSTALL_CPN_DUAL_TMR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_DUAL_TMR, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_DUAL_TMR.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_DUAL_TMR
        '
        Me.Button_MANUAL_CPN_DUAL_TMR.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_DUAL_TMR.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_DUAL_TMR.BackgroundImage"),System.Drawing.Image)
        Me.Button_MANUAL_CPN_DUAL_TMR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_DUAL_TMR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_DUAL_TMR.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_DUAL_TMR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_DUAL_TMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_MANUAL_CPN_DUAL_TMR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_DUAL_TMR.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_DUAL_TMR.Name = "Button_MANUAL_CPN_DUAL_TMR"
        Me.Button_MANUAL_CPN_DUAL_TMR.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_DUAL_TMR.TabIndex = 1290
        Me.Button_MANUAL_CPN_DUAL_TMR.TabStop = False
        Me.Button_MANUAL_CPN_DUAL_TMR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_DUAL_TMR, "Module Manuals")
        Me.Button_MANUAL_CPN_DUAL_TMR.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_DUAL_TMR
        '
        Me.Button_SHOP_CPN_DUAL_TMR.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_DUAL_TMR.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_DUAL_TMR.BackgroundImage"),System.Drawing.Image)
        Me.Button_SHOP_CPN_DUAL_TMR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_DUAL_TMR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_DUAL_TMR.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_DUAL_TMR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_DUAL_TMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_SHOP_CPN_DUAL_TMR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_DUAL_TMR.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_DUAL_TMR.Name = "Button_SHOP_CPN_DUAL_TMR"
        Me.Button_SHOP_CPN_DUAL_TMR.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_DUAL_TMR.TabIndex = 1291
        Me.Button_SHOP_CPN_DUAL_TMR.TabStop = False
        Me.Button_SHOP_CPN_DUAL_TMR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_DUAL_TMR, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_DUAL_TMR.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_DUAL_TMR
        '
        Me.MetroSetCheckBox_CPN_DUAL_TMR.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_DUAL_TMR.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_DUAL_TMR.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155,Byte),Integer), CType(CType(155,Byte),Integer), CType(CType(155,Byte),Integer))
        Me.MetroSetCheckBox_CPN_DUAL_TMR.Checked = false
        Me.MetroSetCheckBox_CPN_DUAL_TMR.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65,Byte),Integer), CType(CType(177,Byte),Integer), CType(CType(225,Byte),Integer))
        Me.MetroSetCheckBox_CPN_DUAL_TMR.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_DUAL_TMR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_DUAL_TMR.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205,Byte),Integer), CType(CType(205,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.MetroSetCheckBox_CPN_DUAL_TMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!)
        Me.MetroSetCheckBox_CPN_DUAL_TMR.IsDerivedStyle = true
        Me.MetroSetCheckBox_CPN_DUAL_TMR.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_DUAL_TMR.Name = "MetroSetCheckBox_CPN_DUAL_TMR"
        Me.MetroSetCheckBox_CPN_DUAL_TMR.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_DUAL_TMR.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_DUAL_TMR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_DUAL_TMR.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_DUAL_TMR.TabIndex = 1287
        Me.MetroSetCheckBox_CPN_DUAL_TMR.TabStop = false
        Me.MetroSetCheckBox_CPN_DUAL_TMR.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_DUAL_TMR.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_DUAL_TMR, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_DUAL_TMR
        '
        Me.Button_STEAM_DUAL_TMR.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_DUAL_TMR.BackgroundImage = CType(resources.GetObject("Button_STEAM_DUAL_TMR.BackgroundImage"),System.Drawing.Image)
        Me.Button_STEAM_DUAL_TMR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_DUAL_TMR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_DUAL_TMR.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_DUAL_TMR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_DUAL_TMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_STEAM_DUAL_TMR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_DUAL_TMR.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_DUAL_TMR.Name = "Button_STEAM_DUAL_TMR"
        Me.Button_STEAM_DUAL_TMR.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_DUAL_TMR.TabIndex = 1611
        Me.Button_STEAM_DUAL_TMR.TabStop = False
        Me.Button_STEAM_DUAL_TMR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_DUAL_TMR, "Module Steam Shop Page")
        Me.Button_STEAM_DUAL_TMR.UseVisualStyleBackColor = False
        '
        'Button_CPN_DUAL_TMR
        '
        Me.Button_CPN_DUAL_TMR.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_DUAL_TMR.BackgroundImage = My.Resources.Resources.MODULE_CPN_DUAL_TMR
        Me.Button_CPN_DUAL_TMR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_DUAL_TMR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_DUAL_TMR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_DUAL_TMR.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Button_CPN_DUAL_TMR.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_DUAL_TMR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_DUAL_TMR.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_DUAL_TMR.Name = "Button_CPN_DUAL_TMR"
        Me.Button_CPN_DUAL_TMR.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_DUAL_TMR.TabIndex = 1697
        Me.Button_CPN_DUAL_TMR.TabStop = False
        Me.Button_CPN_DUAL_TMR.Tag = "MODULE"
        Me.Button_CPN_DUAL_TMR.Text = "- STATUS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- DEVELOPER"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_DUAL_TMR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_DUAL_TMR, "DCS: The Museum Relic (F-86F or MIG-15Bis) Campaign")
        Me.Button_CPN_DUAL_TMR.UseVisualStyleBackColor = False
        '
        'Panel_CPN_A10C_OPFRY
        '
        Me.Panel_CPN_A10C_OPFRY.Controls.Add(Me.Button_DOWLOAD_CPN_A10C_OPF)
        Me.Panel_CPN_A10C_OPFRY.Controls.Add(Me.Button_INSTALL_CPN_A10C_OPF)
        Me.Panel_CPN_A10C_OPFRY.Controls.Add(Me.Button_UNINSTALL_CPN_A10C_OPF)
        Me.Panel_CPN_A10C_OPFRY.Controls.Add(Me.Button_MANUAL_CPN_A10C_OPF)
        Me.Panel_CPN_A10C_OPFRY.Controls.Add(Me.Button_SHOP_CPN_A10C_OPF)
        Me.Panel_CPN_A10C_OPFRY.Controls.Add(Me.MetroSetCheckBox_CPN_A10C_OPF)
        Me.Panel_CPN_A10C_OPFRY.Controls.Add(Me.Button_STEAM_A10C_OPF)
        Me.Panel_CPN_A10C_OPFRY.Controls.Add(Me.Button_CPN_A10C_OPF)
        Me.Panel_CPN_A10C_OPFRY.Location = New System.Drawing.Point(405, 295)
        Me.Panel_CPN_A10C_OPFRY.Name = "Panel_CPN_A10C_OPFRY"
        Me.Panel_CPN_A10C_OPFRY.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_A10C_OPFRY.TabIndex = 1793
        Me.Panel_CPN_A10C_OPFRY.Tag = "DCS, A10C, CAUCASUS, Ranger79, Digital"
        '
        'Button_DOWLOAD_CPN_A10C_OPF
        '
        Me.Button_DOWLOAD_CPN_A10C_OPF.BackColor = System.Drawing.Color.White
        Me.Button_DOWLOAD_CPN_A10C_OPF.BackgroundImage = CType(resources.GetObject("Button_DOWLOAD_CPN_A10C_OPF.BackgroundImage"),System.Drawing.Image)
        Me.Button_DOWLOAD_CPN_A10C_OPF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DOWLOAD_CPN_A10C_OPF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DOWLOAD_CPN_A10C_OPF.FlatAppearance.BorderSize = 0
        Me.Button_DOWLOAD_CPN_A10C_OPF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DOWLOAD_CPN_A10C_OPF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_DOWLOAD_CPN_A10C_OPF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_DOWLOAD_CPN_A10C_OPF.Location = New System.Drawing.Point(146, 266)
        Me.Button_DOWLOAD_CPN_A10C_OPF.Name = "Button_DOWLOAD_CPN_A10C_OPF"
        Me.Button_DOWLOAD_CPN_A10C_OPF.Size = New System.Drawing.Size(16, 16)
        Me.Button_DOWLOAD_CPN_A10C_OPF.TabIndex = 1699
        Me.Button_DOWLOAD_CPN_A10C_OPF.TabStop = False
        Me.Button_DOWLOAD_CPN_A10C_OPF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_DOWLOAD_CPN_A10C_OPF, "Download the Free Version of the Campaign.")
        Me.Button_DOWLOAD_CPN_A10C_OPF.UseVisualStyleBackColor = False
        '
        'Button_INSTALL_CPN_A10C_OPF
        '
        Me.Button_INSTALL_CPN_A10C_OPF.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_A10C_OPF.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_A10C_OPF.BackgroundImage"),System.Drawing.Image)
        Me.Button_INSTALL_CPN_A10C_OPF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_A10C_OPF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_A10C_OPF.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_A10C_OPF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_A10C_OPF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_INSTALL_CPN_A10C_OPF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_A10C_OPF.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_A10C_OPF.Name = "Button_INSTALL_CPN_A10C_OPF"
        Me.Button_INSTALL_CPN_A10C_OPF.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_A10C_OPF.TabIndex = 1294
        Me.Button_INSTALL_CPN_A10C_OPF.TabStop = False
        Me.Button_INSTALL_CPN_A10C_OPF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_A10C_OPF, "Install Module")
        Me.Button_INSTALL_CPN_A10C_OPF.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_A10C_OPF
        '
        Me.Button_UNINSTALL_CPN_A10C_OPF.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_A10C_OPF.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_A10C_OPF.BackgroundImage"),System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_A10C_OPF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_A10C_OPF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_A10C_OPF.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_A10C_OPF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_A10C_OPF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_UNINSTALL_CPN_A10C_OPF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_A10C_OPF.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_A10C_OPF.Name = "Button_UNINSTALL_CPN_A10C_OPF"
        Me.Button_UNINSTALL_CPN_A10C_OPF.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_A10C_OPF.TabIndex = 1295
        Me.Button_UNINSTALL_CPN_A10C_OPF.TabStop = False
        Me.Button_UNINSTALL_CPN_A10C_OPF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_A10C_OPF, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_A10C_OPF.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_A10C_OPF
        '
        Me.Button_MANUAL_CPN_A10C_OPF.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_A10C_OPF.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_A10C_OPF.BackgroundImage"),System.Drawing.Image)
        Me.Button_MANUAL_CPN_A10C_OPF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_A10C_OPF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_A10C_OPF.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_A10C_OPF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_A10C_OPF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_MANUAL_CPN_A10C_OPF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_A10C_OPF.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_A10C_OPF.Name = "Button_MANUAL_CPN_A10C_OPF"
        Me.Button_MANUAL_CPN_A10C_OPF.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_A10C_OPF.TabIndex = 1296
        Me.Button_MANUAL_CPN_A10C_OPF.TabStop = False
        Me.Button_MANUAL_CPN_A10C_OPF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_A10C_OPF, "Module Manuals")
        Me.Button_MANUAL_CPN_A10C_OPF.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_A10C_OPF
        '
        Me.Button_SHOP_CPN_A10C_OPF.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_A10C_OPF.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_A10C_OPF.BackgroundImage"),System.Drawing.Image)
        Me.Button_SHOP_CPN_A10C_OPF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_A10C_OPF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_A10C_OPF.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_A10C_OPF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_A10C_OPF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_SHOP_CPN_A10C_OPF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_A10C_OPF.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_A10C_OPF.Name = "Button_SHOP_CPN_A10C_OPF"
        Me.Button_SHOP_CPN_A10C_OPF.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_A10C_OPF.TabIndex = 1297
        Me.Button_SHOP_CPN_A10C_OPF.TabStop = False
        Me.Button_SHOP_CPN_A10C_OPF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_A10C_OPF, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_A10C_OPF.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_A10C_OPF
        '
        Me.MetroSetCheckBox_CPN_A10C_OPF.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_A10C_OPF.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_A10C_OPF.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155,Byte),Integer), CType(CType(155,Byte),Integer), CType(CType(155,Byte),Integer))
        Me.MetroSetCheckBox_CPN_A10C_OPF.Checked = false
        Me.MetroSetCheckBox_CPN_A10C_OPF.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65,Byte),Integer), CType(CType(177,Byte),Integer), CType(CType(225,Byte),Integer))
        Me.MetroSetCheckBox_CPN_A10C_OPF.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_A10C_OPF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_A10C_OPF.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205,Byte),Integer), CType(CType(205,Byte),Integer), CType(CType(205,Byte),Integer))
    End Sub
End Class
