Imports System
Imports System.IO.Directory
Imports System.IO.Path
Imports System.IO.File
Imports System.Math
Imports System.Drawing
Imports System.Reflection
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Security.Principal
Imports System.Convert
Imports MetroSet_UI.Forms
Imports Microsoft.Win32

Partial Public Class Form_Main
    Inherits MetroSetForm

#Region "FORM - Designer Code"

    'DO NOT MODIFY THIS REGION
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart31()


        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.MetroSetCheckBox_CPN_KA50_TPC.TabIndex = 1509
        Me.MetroSetCheckBox_CPN_KA50_TPC.TabStop = False
        Me.MetroSetCheckBox_CPN_KA50_TPC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_KA50_TPC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_KA50_TPC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_KA50_TPC
        '
        Me.Button_STEAM_KA50_TPC.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_KA50_TPC.BackgroundImage = CType(resources.GetObject("Button_STEAM_KA50_TPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_KA50_TPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_KA50_TPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_KA50_TPC.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_KA50_TPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_KA50_TPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_KA50_TPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_KA50_TPC.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_KA50_TPC.Name = "Button_STEAM_KA50_TPC"
        Me.Button_STEAM_KA50_TPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_KA50_TPC.TabIndex = 1648
        Me.Button_STEAM_KA50_TPC.TabStop = False
        Me.Button_STEAM_KA50_TPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_KA50_TPC, "Module Steam Shop Page")
        Me.Button_STEAM_KA50_TPC.UseVisualStyleBackColor = False
        '
        'Button_CPN_KA50_TPC
        '
        Me.Button_CPN_KA50_TPC.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_KA50_TPC.BackgroundImage = My.Resources.Resources.MODULE_CPN_KA50_TP
        Me.Button_CPN_KA50_TPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_KA50_TPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_KA50_TPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_KA50_TPC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_KA50_TPC.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_KA50_TPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_KA50_TPC.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_KA50_TPC.Name = "Button_CPN_KA50_TPC"
        Me.Button_CPN_KA50_TPC.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_KA50_TPC.TabIndex = 1724
        Me.Button_CPN_KA50_TPC.TabStop = False
        Me.Button_CPN_KA50_TPC.Tag = "MODULE"
        Me.Button_CPN_KA50_TPC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_KA50_TPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_KA50_TPC, "DCS: The Pandemic (KA-50) Campaign")
        Me.Button_CPN_KA50_TPC.UseVisualStyleBackColor = False
        '
        'Panel_CPN_P47D_TWP
        '
        Me.Panel_CPN_P47D_TWP.Controls.Add(Me.Button_INSTALL_CPN_P47D_WPC)
        Me.Panel_CPN_P47D_TWP.Controls.Add(Me.Button_UNINSTALL_CPN_P47D_WPC)
        Me.Panel_CPN_P47D_TWP.Controls.Add(Me.Button_MANUAL_CPN_P47D_WPC)
        Me.Panel_CPN_P47D_TWP.Controls.Add(Me.Button_SHOP_CPN_P47D_WPC)
        Me.Panel_CPN_P47D_TWP.Controls.Add(Me.MetroSetCheckBox_CPN_P47D_WPC)
        Me.Panel_CPN_P47D_TWP.Controls.Add(Me.Button_STEAM_P47_TWP)
        Me.Panel_CPN_P47D_TWP.Controls.Add(Me.Button_CPN_P47D_WPC)
        Me.Panel_CPN_P47D_TWP.Location = New System.Drawing.Point(606, 2047)
        Me.Panel_CPN_P47D_TWP.Name = "Panel_CPN_P47D_TWP"
        Me.Panel_CPN_P47D_TWP.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_P47D_TWP.TabIndex = 1766
        Me.Panel_CPN_P47D_TWP.Tag = "DCS, P47D, CHANNEL, Reflected, WW2"
        '
        'Button_INSTALL_CPN_P47D_WPC
        '
        Me.Button_INSTALL_CPN_P47D_WPC.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_P47D_WPC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_P47D_WPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_P47D_WPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_P47D_WPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_P47D_WPC.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_P47D_WPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_P47D_WPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_P47D_WPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_P47D_WPC.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_P47D_WPC.Name = "Button_INSTALL_CPN_P47D_WPC"
        Me.Button_INSTALL_CPN_P47D_WPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_P47D_WPC.TabIndex = 1516
        Me.Button_INSTALL_CPN_P47D_WPC.TabStop = False
        Me.Button_INSTALL_CPN_P47D_WPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_P47D_WPC, "Install Module")
        Me.Button_INSTALL_CPN_P47D_WPC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_P47D_WPC
        '
        Me.Button_UNINSTALL_CPN_P47D_WPC.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_P47D_WPC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_P47D_WPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_P47D_WPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_P47D_WPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_P47D_WPC.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_P47D_WPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_P47D_WPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_P47D_WPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_P47D_WPC.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_P47D_WPC.Name = "Button_UNINSTALL_CPN_P47D_WPC"
        Me.Button_UNINSTALL_CPN_P47D_WPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_P47D_WPC.TabIndex = 1517
        Me.Button_UNINSTALL_CPN_P47D_WPC.TabStop = False
        Me.Button_UNINSTALL_CPN_P47D_WPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_P47D_WPC, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_P47D_WPC.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_P47D_WPC
        '
        Me.Button_MANUAL_CPN_P47D_WPC.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_P47D_WPC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_P47D_WPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_P47D_WPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_P47D_WPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_P47D_WPC.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_P47D_WPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_P47D_WPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_P47D_WPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_P47D_WPC.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_P47D_WPC.Name = "Button_MANUAL_CPN_P47D_WPC"
        Me.Button_MANUAL_CPN_P47D_WPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_P47D_WPC.TabIndex = 1518
        Me.Button_MANUAL_CPN_P47D_WPC.TabStop = False
        Me.Button_MANUAL_CPN_P47D_WPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_P47D_WPC, "Module Manuals")
        Me.Button_MANUAL_CPN_P47D_WPC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_P47D_WPC
        '
        Me.Button_SHOP_CPN_P47D_WPC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_P47D_WPC.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_P47D_WPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_P47D_WPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_P47D_WPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_P47D_WPC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_P47D_WPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_P47D_WPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_P47D_WPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_P47D_WPC.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_P47D_WPC.Name = "Button_SHOP_CPN_P47D_WPC"
        Me.Button_SHOP_CPN_P47D_WPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_P47D_WPC.TabIndex = 1519
        Me.Button_SHOP_CPN_P47D_WPC.TabStop = False
        Me.Button_SHOP_CPN_P47D_WPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_P47D_WPC, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_P47D_WPC.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_P47D_WPC
        '
        Me.MetroSetCheckBox_CPN_P47D_WPC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_P47D_WPC.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_P47D_WPC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_P47D_WPC.Checked = False
        Me.MetroSetCheckBox_CPN_P47D_WPC.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_P47D_WPC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_P47D_WPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_P47D_WPC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_P47D_WPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_P47D_WPC.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_P47D_WPC.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_P47D_WPC.Name = "MetroSetCheckBox_CPN_P47D_WPC"
        Me.MetroSetCheckBox_CPN_P47D_WPC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_P47D_WPC.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_P47D_WPC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_P47D_WPC.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_P47D_WPC.TabIndex = 1515
        Me.MetroSetCheckBox_CPN_P47D_WPC.TabStop = False
        Me.MetroSetCheckBox_CPN_P47D_WPC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_P47D_WPC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_P47D_WPC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_P47_TWP
        '
        Me.Button_STEAM_P47_TWP.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_P47_TWP.BackgroundImage = CType(resources.GetObject("Button_STEAM_P47_TWP.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_P47_TWP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_P47_TWP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_P47_TWP.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_P47_TWP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_P47_TWP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_P47_TWP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_P47_TWP.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_P47_TWP.Name = "Button_STEAM_P47_TWP"
        Me.Button_STEAM_P47_TWP.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_P47_TWP.TabIndex = 1649
        Me.Button_STEAM_P47_TWP.TabStop = False
        Me.Button_STEAM_P47_TWP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_P47_TWP, "Module Steam Shop Page")
        Me.Button_STEAM_P47_TWP.UseVisualStyleBackColor = False
        '
        'Button_CPN_P47D_WPC
        '
        Me.Button_CPN_P47D_WPC.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_P47D_WPC.BackgroundImage = My.Resources.Resources.MODULE_CPN_P47D_TWP
        Me.Button_CPN_P47D_WPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_P47D_WPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_P47D_WPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_P47D_WPC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_P47D_WPC.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_P47D_WPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_P47D_WPC.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_P47D_WPC.Name = "Button_CPN_P47D_WPC"
        Me.Button_CPN_P47D_WPC.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_P47D_WPC.TabIndex = 1722
        Me.Button_CPN_P47D_WPC.TabStop = False
        Me.Button_CPN_P47D_WPC.Tag = "MODULE"
        Me.Button_CPN_P47D_WPC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_P47D_WPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_P47D_WPC, "DCS: The Wolfpack (P-47D) Campaign")
        Me.Button_CPN_P47D_WPC.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F14_FTB
        '
        Me.Panel_CPN_F14_FTB.Controls.Add(Me.Button_INSTALL_CPN_F14A_FTB)
        Me.Panel_CPN_F14_FTB.Controls.Add(Me.Button_UNINSTALL_CPN_F14A_FTB)
        Me.Panel_CPN_F14_FTB.Controls.Add(Me.Button_MANUAL_CPN_F14A_FTB)
        Me.Panel_CPN_F14_FTB.Controls.Add(Me.Button_SHOP_CPN_F14A_FTB)
        Me.Panel_CPN_F14_FTB.Controls.Add(Me.MetroSetCheckBox_CPN_F14A_FTB)
        Me.Panel_CPN_F14_FTB.Controls.Add(Me.Button_STEAM_F14_FTB)
        Me.Panel_CPN_F14_FTB.Controls.Add(Me.Button_CPN_F14A_FTB)
        Me.Panel_CPN_F14_FTB.Location = New System.Drawing.Point(807, 2047)
        Me.Panel_CPN_F14_FTB.Name = "Panel_CPN_F14_FTB"
        Me.Panel_CPN_F14_FTB.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F14_FTB.TabIndex = 1765
        Me.Panel_CPN_F14_FTB.Tag = "DCS, F14AB, CAUCASUS, Reflected, Digital"
        '
        'Button_INSTALL_CPN_F14A_FTB
        '
        Me.Button_INSTALL_CPN_F14A_FTB.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F14A_FTB.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F14A_FTB.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F14A_FTB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F14A_FTB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F14A_FTB.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F14A_FTB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F14A_FTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F14A_FTB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F14A_FTB.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F14A_FTB.Name = "Button_INSTALL_CPN_F14A_FTB"
        Me.Button_INSTALL_CPN_F14A_FTB.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F14A_FTB.TabIndex = 1522
        Me.Button_INSTALL_CPN_F14A_FTB.TabStop = False
        Me.Button_INSTALL_CPN_F14A_FTB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F14A_FTB, "Install Module")
        Me.Button_INSTALL_CPN_F14A_FTB.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F14A_FTB
        '
        Me.Button_UNINSTALL_CPN_F14A_FTB.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F14A_FTB.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F14A_FTB.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F14A_FTB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F14A_FTB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F14A_FTB.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F14A_FTB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F14A_FTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F14A_FTB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F14A_FTB.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F14A_FTB.Name = "Button_UNINSTALL_CPN_F14A_FTB"
        Me.Button_UNINSTALL_CPN_F14A_FTB.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F14A_FTB.TabIndex = 1523
        Me.Button_UNINSTALL_CPN_F14A_FTB.TabStop = False
        Me.Button_UNINSTALL_CPN_F14A_FTB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F14A_FTB, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F14A_FTB.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F14A_FTB
        '
        Me.Button_MANUAL_CPN_F14A_FTB.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F14A_FTB.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F14A_FTB.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F14A_FTB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F14A_FTB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F14A_FTB.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F14A_FTB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F14A_FTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F14A_FTB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F14A_FTB.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F14A_FTB.Name = "Button_MANUAL_CPN_F14A_FTB"
        Me.Button_MANUAL_CPN_F14A_FTB.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F14A_FTB.TabIndex = 1524
        Me.Button_MANUAL_CPN_F14A_FTB.TabStop = False
        Me.Button_MANUAL_CPN_F14A_FTB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F14A_FTB, "Module Manuals")
        Me.Button_MANUAL_CPN_F14A_FTB.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F14A_FTB
        '
        Me.Button_SHOP_CPN_F14A_FTB.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F14A_FTB.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F14A_FTB.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F14A_FTB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F14A_FTB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F14A_FTB.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F14A_FTB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F14A_FTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F14A_FTB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F14A_FTB.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F14A_FTB.Name = "Button_SHOP_CPN_F14A_FTB"
        Me.Button_SHOP_CPN_F14A_FTB.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F14A_FTB.TabIndex = 1525
        Me.Button_SHOP_CPN_F14A_FTB.TabStop = False
        Me.Button_SHOP_CPN_F14A_FTB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F14A_FTB, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F14A_FTB.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F14A_FTB
        '
        Me.MetroSetCheckBox_CPN_F14A_FTB.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F14A_FTB.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F14A_FTB.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F14A_FTB.Checked = False
        Me.MetroSetCheckBox_CPN_F14A_FTB.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F14A_FTB.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F14A_FTB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F14A_FTB.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F14A_FTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F14A_FTB.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F14A_FTB.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F14A_FTB.Name = "MetroSetCheckBox_CPN_F14A_FTB"
        Me.MetroSetCheckBox_CPN_F14A_FTB.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F14A_FTB.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F14A_FTB.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F14A_FTB.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F14A_FTB.TabIndex = 1521
        Me.MetroSetCheckBox_CPN_F14A_FTB.TabStop = False
        Me.MetroSetCheckBox_CPN_F14A_FTB.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F14A_FTB.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F14A_FTB, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_F14_FTB
        '
        Me.Button_STEAM_F14_FTB.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_F14_FTB.BackgroundImage = CType(resources.GetObject("Button_STEAM_F14_FTB.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_F14_FTB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_F14_FTB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_F14_FTB.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_F14_FTB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_F14_FTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_F14_FTB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_F14_FTB.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_F14_FTB.Name = "Button_STEAM_F14_FTB"
        Me.Button_STEAM_F14_FTB.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_F14_FTB.TabIndex = 1650
        Me.Button_STEAM_F14_FTB.TabStop = False
        Me.Button_STEAM_F14_FTB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_F14_FTB, "Module Steam Shop Page")
        Me.Button_STEAM_F14_FTB.UseVisualStyleBackColor = False
        '
        'Button_CPN_F14A_FTB
        '
        Me.Button_CPN_F14A_FTB.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F14A_FTB.BackgroundImage = My.Resources.Resources.MODULE_CPN_F14A_FTB
        Me.Button_CPN_F14A_FTB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F14A_FTB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F14A_FTB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F14A_FTB.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F14A_FTB.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F14A_FTB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F14A_FTB.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F14A_FTB.Name = "Button_CPN_F14A_FTB"
        Me.Button_CPN_F14A_FTB.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F14A_FTB.TabIndex = 1720
        Me.Button_CPN_F14A_FTB.TabStop = False
        Me.Button_CPN_F14A_FTB.Tag = "MODULE"
        Me.Button_CPN_F14A_FTB.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F14A_FTB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F14A_FTB, "DCS: Fear The Bones (F-14A) Campaign")
        Me.Button_CPN_F14A_FTB.UseVisualStyleBackColor = False
        '
        'Panel_CPN_F18_ROTPL
        '
        Me.Panel_CPN_F18_ROTPL.Controls.Add(Me.Button_INSTALL_CPN_F18C_RPL)
        Me.Panel_CPN_F18_ROTPL.Controls.Add(Me.Button_UNINSTALL_CPN_F18C_RPL)
        Me.Panel_CPN_F18_ROTPL.Controls.Add(Me.Button_MANUAL_CPN_F18C_RPL)
        Me.Panel_CPN_F18_ROTPL.Controls.Add(Me.Button_SHOP_CPN_F18C_RPL)
        Me.Panel_CPN_F18_ROTPL.Controls.Add(Me.MetroSetCheckBox_CPN_F18C_RPL)
        Me.Panel_CPN_F18_ROTPL.Controls.Add(Me.Button_STEAM_FA18_OPL)
        Me.Panel_CPN_F18_ROTPL.Controls.Add(Me.Button_CPN_F18C_RPL)
        Me.Panel_CPN_F18_ROTPL.Location = New System.Drawing.Point(1008, 2047)
        Me.Panel_CPN_F18_ROTPL.Name = "Panel_CPN_F18_ROTPL"
        Me.Panel_CPN_F18_ROTPL.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_F18_ROTPL.TabIndex = 1764
        Me.Panel_CPN_F18_ROTPL.Tag = "DCS, F18C, GULF, Stormcrow, Digital"
        '
        'Button_INSTALL_CPN_F18C_RPL
        '
        Me.Button_INSTALL_CPN_F18C_RPL.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_F18C_RPL.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_F18C_RPL.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_F18C_RPL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_F18C_RPL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_F18C_RPL.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_F18C_RPL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_F18C_RPL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_F18C_RPL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_F18C_RPL.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_F18C_RPL.Name = "Button_INSTALL_CPN_F18C_RPL"
        Me.Button_INSTALL_CPN_F18C_RPL.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_F18C_RPL.TabIndex = 1528
        Me.Button_INSTALL_CPN_F18C_RPL.TabStop = False
        Me.Button_INSTALL_CPN_F18C_RPL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_F18C_RPL, "Install Module")
        Me.Button_INSTALL_CPN_F18C_RPL.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_F18C_RPL
        '
        Me.Button_UNINSTALL_CPN_F18C_RPL.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_F18C_RPL.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_F18C_RPL.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_F18C_RPL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_F18C_RPL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_F18C_RPL.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_F18C_RPL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_F18C_RPL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_F18C_RPL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_F18C_RPL.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_F18C_RPL.Name = "Button_UNINSTALL_CPN_F18C_RPL"
        Me.Button_UNINSTALL_CPN_F18C_RPL.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_F18C_RPL.TabIndex = 1529
        Me.Button_UNINSTALL_CPN_F18C_RPL.TabStop = False
        Me.Button_UNINSTALL_CPN_F18C_RPL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_F18C_RPL, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_F18C_RPL.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_F18C_RPL
        '
        Me.Button_MANUAL_CPN_F18C_RPL.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_F18C_RPL.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_F18C_RPL.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_F18C_RPL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_F18C_RPL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_F18C_RPL.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_F18C_RPL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_F18C_RPL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_F18C_RPL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_F18C_RPL.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_F18C_RPL.Name = "Button_MANUAL_CPN_F18C_RPL"
        Me.Button_MANUAL_CPN_F18C_RPL.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_F18C_RPL.TabIndex = 1530
        Me.Button_MANUAL_CPN_F18C_RPL.TabStop = False
        Me.Button_MANUAL_CPN_F18C_RPL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_F18C_RPL, "Module Manuals")
        Me.Button_MANUAL_CPN_F18C_RPL.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_F18C_RPL
        '
        Me.Button_SHOP_CPN_F18C_RPL.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_F18C_RPL.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_F18C_RPL.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_F18C_RPL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_F18C_RPL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_F18C_RPL.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_F18C_RPL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_F18C_RPL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_F18C_RPL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_F18C_RPL.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_F18C_RPL.Name = "Button_SHOP_CPN_F18C_RPL"
        Me.Button_SHOP_CPN_F18C_RPL.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_F18C_RPL.TabIndex = 1531
        Me.Button_SHOP_CPN_F18C_RPL.TabStop = False
        Me.Button_SHOP_CPN_F18C_RPL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_F18C_RPL, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_F18C_RPL.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_F18C_RPL
        '
        Me.MetroSetCheckBox_CPN_F18C_RPL.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_F18C_RPL.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_F18C_RPL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_RPL.Checked = False
        Me.MetroSetCheckBox_CPN_F18C_RPL.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_RPL.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_F18C_RPL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_F18C_RPL.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_F18C_RPL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_F18C_RPL.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_F18C_RPL.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_F18C_RPL.Name = "MetroSetCheckBox_CPN_F18C_RPL"
        Me.MetroSetCheckBox_CPN_F18C_RPL.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_F18C_RPL.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_F18C_RPL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_F18C_RPL.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_F18C_RPL.TabIndex = 1527
        Me.MetroSetCheckBox_CPN_F18C_RPL.TabStop = False
        Me.MetroSetCheckBox_CPN_F18C_RPL.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_F18C_RPL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_F18C_RPL, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_FA18_OPL
        '
        Me.Button_STEAM_FA18_OPL.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_FA18_OPL.BackgroundImage = CType(resources.GetObject("Button_STEAM_FA18_OPL.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_FA18_OPL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_FA18_OPL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_FA18_OPL.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_FA18_OPL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_FA18_OPL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_FA18_OPL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_FA18_OPL.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_FA18_OPL.Name = "Button_STEAM_FA18_OPL"
        Me.Button_STEAM_FA18_OPL.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_FA18_OPL.TabIndex = 1651
        Me.Button_STEAM_FA18_OPL.TabStop = False
        Me.Button_STEAM_FA18_OPL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_FA18_OPL, "Module Steam Shop Page")
        Me.Button_STEAM_FA18_OPL.UseVisualStyleBackColor = False
        '
        'Button_CPN_F18C_RPL
        '
        Me.Button_CPN_F18C_RPL.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_F18C_RPL.BackgroundImage = My.Resources.Resources.MODULE_CPN_F18C_RPL
        Me.Button_CPN_F18C_RPL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_F18C_RPL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_F18C_RPL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_F18C_RPL.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_F18C_RPL.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_F18C_RPL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_F18C_RPL.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_F18C_RPL.Name = "Button_CPN_F18C_RPL"
        Me.Button_CPN_F18C_RPL.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_F18C_RPL.TabIndex = 1719
        Me.Button_CPN_F18C_RPL.TabStop = False
        Me.Button_CPN_F18C_RPL.Tag = "MODULE"
        Me.Button_CPN_F18C_RPL.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_F18C_RPL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_F18C_RPL, "DCS: Rise of the Persian Lion (F/A18C) Campaign")
        Me.Button_CPN_F18C_RPL.UseVisualStyleBackColor = False
        '
        'Panel_CPN_MIG21_CP
        '
        Me.Panel_CPN_MIG21_CP.Controls.Add(Me.Button_INSTALL_CPN_MIG21_CPC)
        Me.Panel_CPN_MIG21_CP.Controls.Add(Me.Button_UNINSTALL_CPN_MIG21_CPC)
        Me.Panel_CPN_MIG21_CP.Controls.Add(Me.Button_MANUAL_CPN_MIG21_CPC)
        Me.Panel_CPN_MIG21_CP.Controls.Add(Me.Button_SHOP_CPN_MIG21_CPC)
        Me.Panel_CPN_MIG21_CP.Controls.Add(Me.MetroSetCheckBox_CPN_MIG21_CPC)
        Me.Panel_CPN_MIG21_CP.Controls.Add(Me.Button_STEAM_MIGG21_CP)
        Me.Panel_CPN_MIG21_CP.Controls.Add(Me.Button_CPN_MIG21_CPC)
        Me.Panel_CPN_MIG21_CP.Location = New System.Drawing.Point(3, 2339)
        Me.Panel_CPN_MIG21_CP.Name = "Panel_CPN_MIG21_CP"
        Me.Panel_CPN_MIG21_CP.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_MIG21_CP.TabIndex = 1763
        Me.Panel_CPN_MIG21_CP.Tag = "DCS, MIG21, NTTR, Redkite, Digital"
        '
        'Button_INSTALL_CPN_MIG21_CPC
        '
        Me.Button_INSTALL_CPN_MIG21_CPC.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_MIG21_CPC.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_MIG21_CPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_MIG21_CPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_MIG21_CPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_MIG21_CPC.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_MIG21_CPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_MIG21_CPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_MIG21_CPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_MIG21_CPC.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_MIG21_CPC.Name = "Button_INSTALL_CPN_MIG21_CPC"
        Me.Button_INSTALL_CPN_MIG21_CPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_MIG21_CPC.TabIndex = 1534
        Me.Button_INSTALL_CPN_MIG21_CPC.TabStop = False
        Me.Button_INSTALL_CPN_MIG21_CPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_MIG21_CPC, "Install Module")
        Me.Button_INSTALL_CPN_MIG21_CPC.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_MIG21_CPC
        '
        Me.Button_UNINSTALL_CPN_MIG21_CPC.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_CPN_MIG21_CPC.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_CPN_MIG21_CPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_CPN_MIG21_CPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_CPN_MIG21_CPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_CPN_MIG21_CPC.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_CPN_MIG21_CPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_CPN_MIG21_CPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_CPN_MIG21_CPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_CPN_MIG21_CPC.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_CPN_MIG21_CPC.Name = "Button_UNINSTALL_CPN_MIG21_CPC"
        Me.Button_UNINSTALL_CPN_MIG21_CPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_CPN_MIG21_CPC.TabIndex = 1535
        Me.Button_UNINSTALL_CPN_MIG21_CPC.TabStop = False
        Me.Button_UNINSTALL_CPN_MIG21_CPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_CPN_MIG21_CPC, "Uninstall Module")
        Me.Button_UNINSTALL_CPN_MIG21_CPC.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_CPN_MIG21_CPC
        '
        Me.Button_MANUAL_CPN_MIG21_CPC.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_CPN_MIG21_CPC.BackgroundImage = CType(resources.GetObject("Button_MANUAL_CPN_MIG21_CPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_CPN_MIG21_CPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_CPN_MIG21_CPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_CPN_MIG21_CPC.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_CPN_MIG21_CPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_CPN_MIG21_CPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_CPN_MIG21_CPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_CPN_MIG21_CPC.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_CPN_MIG21_CPC.Name = "Button_MANUAL_CPN_MIG21_CPC"
        Me.Button_MANUAL_CPN_MIG21_CPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_CPN_MIG21_CPC.TabIndex = 1536
        Me.Button_MANUAL_CPN_MIG21_CPC.TabStop = False
        Me.Button_MANUAL_CPN_MIG21_CPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_CPN_MIG21_CPC, "Module Manuals")
        Me.Button_MANUAL_CPN_MIG21_CPC.UseVisualStyleBackColor = False
        '
        'Button_SHOP_CPN_MIG21_CPC
        '
        Me.Button_SHOP_CPN_MIG21_CPC.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_CPN_MIG21_CPC.BackgroundImage = CType(resources.GetObject("Button_SHOP_CPN_MIG21_CPC.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_CPN_MIG21_CPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_CPN_MIG21_CPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_CPN_MIG21_CPC.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_CPN_MIG21_CPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_CPN_MIG21_CPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_CPN_MIG21_CPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_CPN_MIG21_CPC.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_CPN_MIG21_CPC.Name = "Button_SHOP_CPN_MIG21_CPC"
        Me.Button_SHOP_CPN_MIG21_CPC.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_CPN_MIG21_CPC.TabIndex = 1537
        Me.Button_SHOP_CPN_MIG21_CPC.TabStop = False
        Me.Button_SHOP_CPN_MIG21_CPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_CPN_MIG21_CPC, "Module ED E-Shop Page")
        Me.Button_SHOP_CPN_MIG21_CPC.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_CPN_MIG21_CPC
        '
        Me.MetroSetCheckBox_CPN_MIG21_CPC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_CPN_MIG21_CPC.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_CPN_MIG21_CPC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MIG21_CPC.Checked = False
        Me.MetroSetCheckBox_CPN_MIG21_CPC.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MIG21_CPC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_CPN_MIG21_CPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_CPN_MIG21_CPC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_CPN_MIG21_CPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_CPN_MIG21_CPC.IsDerivedStyle = True
        Me.MetroSetCheckBox_CPN_MIG21_CPC.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_CPN_MIG21_CPC.Name = "MetroSetCheckBox_CPN_MIG21_CPC"
        Me.MetroSetCheckBox_CPN_MIG21_CPC.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_CPN_MIG21_CPC.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_CPN_MIG21_CPC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_CPN_MIG21_CPC.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_CPN_MIG21_CPC.TabIndex = 1533
        Me.MetroSetCheckBox_CPN_MIG21_CPC.TabStop = False
        Me.MetroSetCheckBox_CPN_MIG21_CPC.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_CPN_MIG21_CPC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_CPN_MIG21_CPC, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_MIGG21_CP
        '
        Me.Button_STEAM_MIGG21_CP.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_MIGG21_CP.BackgroundImage = CType(resources.GetObject("Button_STEAM_MIGG21_CP.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_MIGG21_CP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_MIGG21_CP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_MIGG21_CP.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_MIGG21_CP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_MIGG21_CP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_MIGG21_CP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_MIGG21_CP.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_MIGG21_CP.Name = "Button_STEAM_MIGG21_CP"
        Me.Button_STEAM_MIGG21_CP.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_MIGG21_CP.TabIndex = 1652
        Me.Button_STEAM_MIGG21_CP.TabStop = False
        Me.Button_STEAM_MIGG21_CP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_MIGG21_CP, "Module Steam Shop Page")
        Me.Button_STEAM_MIGG21_CP.UseVisualStyleBackColor = False
        '
        'Button_CPN_MIG21_CPC
        '
        Me.Button_CPN_MIG21_CPC.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CPN_MIG21_CPC.BackgroundImage = My.Resources.Resources.MODULE_CPN_MIG21_CPC
        Me.Button_CPN_MIG21_CPC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_CPN_MIG21_CPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CPN_MIG21_CPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CPN_MIG21_CPC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CPN_MIG21_CPC.ForeColor = System.Drawing.Color.Black
        Me.Button_CPN_MIG21_CPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CPN_MIG21_CPC.Location = New System.Drawing.Point(4, 4)
        Me.Button_CPN_MIG21_CPC.Name = "Button_CPN_MIG21_CPC"
        Me.Button_CPN_MIG21_CPC.Size = New System.Drawing.Size(190, 282)
        Me.Button_CPN_MIG21_CPC.TabIndex = 1728
        Me.Button_CPN_MIG21_CPC.TabStop = False
        Me.Button_CPN_MIG21_CPC.Tag = "MODULE"
        Me.Button_CPN_MIG21_CPC.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_CPN_MIG21_CPC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_CPN_MIG21_CPC, "DCS: Constant Peg (MiG-21Bis) Campaign")
        Me.Button_CPN_MIG21_CPC.UseVisualStyleBackColor = False
        '
        'Panel_CPN_MIG21_BOK
        '
        Me.Panel_CPN_MIG21_BOK.Controls.Add(Me.Button_INSTALL_CPN_MIG21_BOK)
        Me.Panel_CPN_MIG21_BOK.Controls.Add(Me.Button_UNINSTALL_CPN_MIG21_BOK)
        Me.Panel_CPN_MIG21_BOK.Controls.Add(Me.Button_MANUAL_CPN_MIG21_BOK)
        Me.Panel_CPN_MIG21_BOK.Controls.Add(Me.Button_SHOP_CPN_MIG21_BOK)
        Me.Panel_CPN_MIG21_BOK.Controls.Add(Me.MetroSetCheckBox_CPN_MIG21_BOK)
        Me.Panel_CPN_MIG21_BOK.Controls.Add(Me.Button_STEAM_MIG21_BOK)
        Me.Panel_CPN_MIG21_BOK.Controls.Add(Me.Button_CPN_MIG21_BOK)
        Me.Panel_CPN_MIG21_BOK.Location = New System.Drawing.Point(204, 2339)
        Me.Panel_CPN_MIG21_BOK.Name = "Panel_CPN_MIG21_BOK"
        Me.Panel_CPN_MIG21_BOK.Size = New System.Drawing.Size(195, 286)
        Me.Panel_CPN_MIG21_BOK.TabIndex = 1762
        Me.Panel_CPN_MIG21_BOK.Tag = "DCS, MIG21, CAUCASUS, Nightjar, PostWar"
        '
        'Button_INSTALL_CPN_MIG21_BOK
        '
        Me.Button_INSTALL_CPN_MIG21_BOK.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_CPN_MIG21_BOK.BackgroundImage = CType(resources.GetObject("Button_INSTALL_CPN_MIG21_BOK.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_CPN_MIG21_BOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_CPN_MIG21_BOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_CPN_MIG21_BOK.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_CPN_MIG21_BOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_CPN_MIG21_BOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_CPN_MIG21_BOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_CPN_MIG21_BOK.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_CPN_MIG21_BOK.Name = "Button_INSTALL_CPN_MIG21_BOK"
        Me.Button_INSTALL_CPN_MIG21_BOK.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_CPN_MIG21_BOK.TabIndex = 1540
        Me.Button_INSTALL_CPN_MIG21_BOK.TabStop = False
        Me.Button_INSTALL_CPN_MIG21_BOK.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_CPN_MIG21_BOK, "Install Module")
        Me.Button_INSTALL_CPN_MIG21_BOK.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_CPN_MIG21_BOK
        '
        Me.Button_UNINSTALL_CPN_MIG21_BOK.BackColor = System.Drawing.Color.White

    End Sub

#End Region

End Class
