Imports System.ComponentModel
Imports MetroSet_UI.Forms


Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart29()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.Name = "MODULES_ROTARYWING_SA342_BUTTON_SHOP"
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.TabIndex = 1187
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.TabStop = False
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_ROTARYWING_SA342_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.BackColor = Color.White
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.BackgroundImage"), Image)
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.Name = "MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL"
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.TabIndex = 1185
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.BackColor = Color.White
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_SA342_BUTTON_MANUALS.BackgroundImage"), Image)
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.Name = "MODULES_ROTARYWING_SA342_BUTTON_MANUALS"
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.TabIndex = 1186
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.TabStop = False
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_ROTARYWING_SA342_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_SA342
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.ForeColor = Color.Black
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.Name = "MODULES_ROTARYWING_SA342_BUTTON_MAIN"
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.TabIndex = 1485
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.TabStop = False
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN, "DCS: SA-342L Gazelle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS: SA-342M Gazelle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MODULES_ROTARYWING_SA342_BUTTON_MAIN.UseVisualStyleBackColor = True
        Me.MODULES_PANEL_HELICOPTERS_UH1H.Controls.Add(Me.MODULES_ROTARYWING_UH1H_LABEL_TITLE)
        Me.MODULES_PANEL_HELICOPTERS_UH1H.Controls.Add(Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM)
        Me.MODULES_PANEL_HELICOPTERS_UH1H.Controls.Add(Me.MODULES_ROTARYWING_UH1H_CHECKBOX)
        Me.MODULES_PANEL_HELICOPTERS_UH1H.Controls.Add(Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL)
        Me.MODULES_PANEL_HELICOPTERS_UH1H.Controls.Add(Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_HELICOPTERS_UH1H.Controls.Add(Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS)
        Me.MODULES_PANEL_HELICOPTERS_UH1H.Controls.Add(Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP)
        Me.MODULES_PANEL_HELICOPTERS_UH1H.Controls.Add(Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN)
        Me.MODULES_PANEL_HELICOPTERS_UH1H.Location = New System.Drawing.Point(405, 295)
        Me.MODULES_PANEL_HELICOPTERS_UH1H.Name = "MODULES_PANEL_HELICOPTERS_UH1H"
        Me.MODULES_PANEL_HELICOPTERS_UH1H.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_HELICOPTERS_UH1H.TabIndex = 1491
        Me.MODULES_PANEL_HELICOPTERS_UH1H.Tag = "DCS, Belsimtek, Gunship, PostWar"
        Me.MODULES_ROTARYWING_UH1H_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_UH1H_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_UH1H_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_UH1H_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_ROTARYWING_UH1H_LABEL_TITLE.Name = "MODULES_ROTARYWING_UH1H_LABEL_TITLE"
        Me.MODULES_ROTARYWING_UH1H_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_ROTARYWING_UH1H_LABEL_TITLE.TabIndex = 1698
        Me.MODULES_ROTARYWING_UH1H_LABEL_TITLE.Text = "DCS: UH-1H HUEY"
        Me.MODULES_ROTARYWING_UH1H_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.BackColor = Color.White
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_UH1H_BUTTON_STEAM.BackgroundImage"), Image)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.Name = "MODULES_ROTARYWING_UH1H_BUTTON_STEAM"
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.TabIndex = 1204
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.TabStop = False
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_ROTARYWING_UH1H_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.BackColor = Color.Transparent
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.BackgroundColor = Color.White
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.BorderColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.Checked = False
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.CheckSignColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.Name = "MODULES_ROTARYWING_UH1H_CHECKBOX"
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.TabIndex = 556
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.TabStop = False
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_ROTARYWING_UH1H_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_UH1H_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.BackColor = Color.White
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.BackgroundImage"), Image)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.Name = "MODULES_ROTARYWING_UH1H_BUTTON_INSTALL"
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.TabIndex = 1188
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.TabStop = False
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL, "Install Module")
        Me.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.BackColor = Color.White
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.BackgroundImage"), Image)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.Name = "MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL"
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.TabIndex = 1189
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.BackColor = Color.White
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.BackgroundImage"), Image)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.Name = "MODULES_ROTARYWING_UH1H_BUTTON_MANUALS"
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.TabIndex = 1190
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.TabStop = False
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.BackColor = Color.White
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_ROTARYWING_UH1H_BUTTON_SHOP.BackgroundImage"), Image)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.Name = "MODULES_ROTARYWING_UH1H_BUTTON_SHOP"
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.TabIndex = 1191
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.TabStop = False
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_ROTARYWING_UH1H_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_UH1H
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.ForeColor = Color.Black
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.Name = "MODULES_ROTARYWING_UH1H_BUTTON_MAIN"
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.TabIndex = 1484
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.TabStop = False
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN, "DCS: UH-1H Huey")
        Me.MODULES_ROTARYWING_UH1H_BUTTON_MAIN.UseVisualStyleBackColor = True
        Me.TAB_CONTROL_MODULE_THEATERS.AutoScroll = True
        Me.TAB_CONTROL_MODULE_THEATERS.BaseColor = Color.White
        Me.TAB_CONTROL_MODULE_THEATERS.Controls.Add(Me.FLOW_PANEL_THEATERS)
        Me.TAB_CONTROL_MODULE_THEATERS.Font = Nothing
        Me.TAB_CONTROL_MODULE_THEATERS.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_THEATERS.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_THEATERS.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_THEATERS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_THEATERS.Name = "TAB_CONTROL_MODULE_THEATERS"
        Me.TAB_CONTROL_MODULE_THEATERS.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_THEATERS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_THEATERS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MODULE_THEATERS.TabIndex = 3
        Me.TAB_CONTROL_MODULE_THEATERS.Text = "Theaters"
        Me.TAB_CONTROL_MODULE_THEATERS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_THEATERS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_THEATERS.ToolTipText = Nothing
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.MODULES_PANEL_THEATER_CAUCASUS)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.MODULES_PANEL_THEATER_NEVADA)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.MODULES_PANEL_THEATER_NORMANDY)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.MODULES_PANEL_THEATER_PERSIAN_GULF)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.MODULES_PANEL_THEATER_THE_CHANNEL)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.MODULES_PANEL_THEATER_SYRIA)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.MODULES_PANEL_THEATER_MARIANAS_MODERN)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.MODULES_PANEL_THEATER_FALKLANDS)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.MODULES_PANEL_THEATER_SINAI)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.MODULES_PANEL_THEATER_KOLA)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.MODULES_PANEL_THEATER_AFGHANISTAN)
        Me.FLOW_PANEL_THEATERS.Controls.Add(Me.MODULES_PANEL_THEATER_IRAQ)
        Me.FLOW_PANEL_THEATERS.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_THEATERS.Name = "FLOW_PANEL_THEATERS"
        Me.FLOW_PANEL_THEATERS.Size = New System.Drawing.Size(1209, 586)
        Me.FLOW_PANEL_THEATERS.TabIndex = 1494
        Me.MODULES_PANEL_THEATER_CAUCASUS.Controls.Add(Me.MODULES_THEATER_CAUCASUS_LABEL_TITLE)
        Me.MODULES_PANEL_THEATER_CAUCASUS.Controls.Add(Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL)
        Me.MODULES_PANEL_THEATER_CAUCASUS.Controls.Add(Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_THEATER_CAUCASUS.Controls.Add(Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS)
        Me.MODULES_PANEL_THEATER_CAUCASUS.Controls.Add(Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP)
        Me.MODULES_PANEL_THEATER_CAUCASUS.Controls.Add(Me.MODULES_THEATER_CAUCASUS_CHECKBOX)
        Me.MODULES_PANEL_THEATER_CAUCASUS.Controls.Add(Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM)
        Me.MODULES_PANEL_THEATER_CAUCASUS.Controls.Add(Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN)
        Me.MODULES_PANEL_THEATER_CAUCASUS.Location = New System.Drawing.Point(3, 3)
        Me.MODULES_PANEL_THEATER_CAUCASUS.Name = "MODULES_PANEL_THEATER_CAUCASUS"
        Me.MODULES_PANEL_THEATER_CAUCASUS.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_THEATER_CAUCASUS.TabIndex = 1491
        Me.MODULES_PANEL_THEATER_CAUCASUS.Tag = "DCS, Eagle Dynamics, Digital, MAC"
        Me.MODULES_THEATER_CAUCASUS_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_CAUCASUS_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_CAUCASUS_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_CAUCASUS_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_THEATER_CAUCASUS_LABEL_TITLE.Name = "MODULES_THEATER_CAUCASUS_LABEL_TITLE"
        Me.MODULES_THEATER_CAUCASUS_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_THEATER_CAUCASUS_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_THEATER_CAUCASUS_LABEL_TITLE.Text = "CAUCASUS"
        Me.MODULES_THEATER_CAUCASUS_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.BackColor = Color.White
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.BackgroundImage"), Image)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.Name = "MODULES_THEATER_CAUCASUS_BUTTON_INSTALL"
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.TabIndex = 1279
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.TabStop = False
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL, "Install Module")
        Me.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.BackColor = Color.White
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.BackgroundImage"), Image)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.Name = "MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL"
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.TabIndex = 1280
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.BackColor = Color.White
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.BackgroundImage"), Image)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.Name = "MODULES_THEATER_CAUCASUS_BUTTON_MANUALS"
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.TabIndex = 1281
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.TabStop = False
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.UseVisualStyleBackColor = False
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.BackColor = Color.White
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_CAUCASUS_BUTTON_SHOP.BackgroundImage"), Image)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.Name = "MODULES_THEATER_CAUCASUS_BUTTON_SHOP"
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.TabIndex = 1282
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.TabStop = False
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_THEATER_CAUCASUS_BUTTON_SHOP.UseVisualStyleBackColor = False
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.BackColor = Color.Transparent
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.BackgroundColor = Color.White
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.BorderColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.Checked = False
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.CheckSignColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.Name = "MODULES_THEATER_CAUCASUS_CHECKBOX"
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.TabIndex = 1268
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.TabStop = False
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_THEATER_CAUCASUS_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_CAUCASUS_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.BackColor = Color.White
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_CAUCASUS_BUTTON_STEAM.BackgroundImage"), Image)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.Name = "MODULES_THEATER_CAUCASUS_BUTTON_STEAM"
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.TabIndex = 1315
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.TabStop = False
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_THEATER_CAUCASUS_BUTTON_STEAM.UseVisualStyleBackColor = False
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_THEATER_CAUCASUS
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.ForeColor = Color.Black
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.Name = "MODULES_THEATER_CAUCASUS_BUTTON_MAIN"
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.TabIndex = 1490
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.TabStop = False
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN, "DCS: Caucasus Theater")
        Me.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.UseVisualStyleBackColor = True
        Me.MODULES_PANEL_THEATER_NEVADA.Controls.Add(Me.MODULES_THEATER_NEVADA_LABEL_TITLE)
        Me.MODULES_PANEL_THEATER_NEVADA.Controls.Add(Me.MODULES_THEATER_NEVADA_CHECKBOX)
        Me.MODULES_PANEL_THEATER_NEVADA.Controls.Add(Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL)
        Me.MODULES_PANEL_THEATER_NEVADA.Controls.Add(Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_THEATER_NEVADA.Controls.Add(Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS)
        Me.MODULES_PANEL_THEATER_NEVADA.Controls.Add(Me.MODULES_THEATER_NEVADA_BUTTON_SHOP)
        Me.MODULES_PANEL_THEATER_NEVADA.Controls.Add(Me.MODULES_THEATER_NEVADA_BUTTON_STEAM)
        Me.MODULES_PANEL_THEATER_NEVADA.Controls.Add(Me.MODULES_THEATER_NEVADA_BUTTON_MAIN)
        Me.MODULES_PANEL_THEATER_NEVADA.Location = New System.Drawing.Point(204, 3)
        Me.MODULES_PANEL_THEATER_NEVADA.Name = "MODULES_PANEL_THEATER_NEVADA"
        Me.MODULES_PANEL_THEATER_NEVADA.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_THEATER_NEVADA.TabIndex = 1492
        Me.MODULES_PANEL_THEATER_NEVADA.Tag = "DCS, Eagle Dynamics, Digital, MAC"
        Me.MODULES_THEATER_NEVADA_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NEVADA_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NEVADA_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NEVADA_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_THEATER_NEVADA_LABEL_TITLE.Name = "MODULES_THEATER_NEVADA_LABEL_TITLE"
        Me.MODULES_THEATER_NEVADA_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_THEATER_NEVADA_LABEL_TITLE.TabIndex = 1697
        Me.MODULES_THEATER_NEVADA_LABEL_TITLE.Text = "NEVADA / NTTR"
        Me.MODULES_THEATER_NEVADA_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULES_THEATER_NEVADA_CHECKBOX.BackColor = Color.Transparent
        Me.MODULES_THEATER_NEVADA_CHECKBOX.BackgroundColor = Color.White
        Me.MODULES_THEATER_NEVADA_CHECKBOX.BorderColor = Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_THEATER_NEVADA_CHECKBOX.Checked = False
        Me.MODULES_THEATER_NEVADA_CHECKBOX.CheckSignColor = Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_THEATER_NEVADA_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_THEATER_NEVADA_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NEVADA_CHECKBOX.DisabledBorderColor = Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_THEATER_NEVADA_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_THEATER_NEVADA_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_THEATER_NEVADA_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_THEATER_NEVADA_CHECKBOX.Name = "MODULES_THEATER_NEVADA_CHECKBOX"
        Me.MODULES_THEATER_NEVADA_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_THEATER_NEVADA_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_THEATER_NEVADA_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_THEATER_NEVADA_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_THEATER_NEVADA_CHECKBOX.TabIndex = 1274
        Me.MODULES_THEATER_NEVADA_CHECKBOX.TabStop = False
        Me.MODULES_THEATER_NEVADA_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_THEATER_NEVADA_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NEVADA_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.BackColor = Color.White
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_NEVADA_BUTTON_INSTALL.BackgroundImage"), Image)
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.Name = "MODULES_THEATER_NEVADA_BUTTON_INSTALL"
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.TabIndex = 1283
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.TabStop = False
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL, "Install Module")
        Me.MODULES_THEATER_NEVADA_BUTTON_INSTALL.UseVisualStyleBackColor = False
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.BackColor = Color.White
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.BackgroundImage"), Image)
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.Name = "MODULES_THEATER_NEVADA_BUTTON_UNINSTALL"
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.TabIndex = 1284
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.BackColor = Color.White
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_THEATER_NEVADA_BUTTON_MANUALS.BackgroundImage"), Image)
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.Name = "MODULES_THEATER_NEVADA_BUTTON_MANUALS"
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.TabIndex = 1285
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.TabStop = False
        Me.MODULES_THEATER_NEVADA_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
    End Sub

End Class
