Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.TextBox_PRESET_DATA_CLEAN)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetDivider_HOME_001)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.TextBox_HTML_CLEAN_STG2)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.TextBox_HTML_CLEAN_STG1)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_JTMODS)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_UTMODS)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_VERSIONS)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_FC_MAC)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_DISCONTINUED)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_UTILITY)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_UNLICENSED)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_TOTAL)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_TECH)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_ASSET)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_THEATER)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_CAMP)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_ROTARY)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_PROP)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_HOME_JETS)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_GRAPHICS_01)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.Button_PRESET_01)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.Button_PRESET_02)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.Button_PRESET_03)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.Button_PRESET_04)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetTile_PRESET_HIGHLIGHT)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.Button_SLOT6)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.Button_SLOT5)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.Button_SLOT1)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.Button_SLOT2)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.Button_SLOT3)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.Button_SLOT4)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.BUILDS_SLOT_HIGHLIGHT)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_PILOT_LOGBOOK_03)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_GRAPHICS_03)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_GRAPHICS_04)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_GRAPHICS_02)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_PILOT_LOGBOOK_02)
        Me.TAB_CONTROL_MAIN_HOME.Controls.Add(Me.MetroSetLabel_PILOT_LOGBOOK_01)
        Me.TAB_CONTROL_MAIN_HOME.Cursor = System.Windows.Forms.Cursors.Default
        Me.TAB_CONTROL_MAIN_HOME.Font = Nothing
        Me.TAB_CONTROL_MAIN_HOME.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_HOME.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_HOME.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_HOME.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_HOME.Name = "TAB_CONTROL_MAIN_HOME"
        Me.TAB_CONTROL_MAIN_HOME.Size = New System.Drawing.Size(1236, 666)
        Me.TAB_CONTROL_MAIN_HOME.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_HOME.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MAIN_HOME.TabIndex = 0
        Me.TAB_CONTROL_MAIN_HOME.Text = "Home"
        Me.TAB_CONTROL_MAIN_HOME.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_HOME.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_HOME.ToolTipText = Nothing
        '
        'Button_DCS_SERVER_VER_REFRESH
        '
        Me.Button_DCS_SERVER_VER_REFRESH.BackColor = System.Drawing.Color.Transparent
        Me.Button_DCS_SERVER_VER_REFRESH.BackgroundImage = CType(resources.GetObject("Button_DCS_SERVER_VER_REFRESH.BackgroundImage"), System.Drawing.Image)
        Me.Button_DCS_SERVER_VER_REFRESH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DCS_SERVER_VER_REFRESH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DCS_SERVER_VER_REFRESH.FlatAppearance.BorderSize = 0
        Me.Button_DCS_SERVER_VER_REFRESH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_DCS_SERVER_VER_REFRESH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_DCS_SERVER_VER_REFRESH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DCS_SERVER_VER_REFRESH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button_DCS_SERVER_VER_REFRESH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_DCS_SERVER_VER_REFRESH.Location = New System.Drawing.Point(1054, 550)
        Me.Button_DCS_SERVER_VER_REFRESH.Name = "Button_DCS_SERVER_VER_REFRESH"
        Me.Button_DCS_SERVER_VER_REFRESH.Size = New System.Drawing.Size(16, 16)
        Me.Button_DCS_SERVER_VER_REFRESH.TabIndex = 1560
        Me.ToolTip1.SetToolTip(Me.Button_DCS_SERVER_VER_REFRESH, "Refresh Latest Versions available")
        Me.Button_DCS_SERVER_VER_REFRESH.UseVisualStyleBackColor = False
        '
        'Button_PRESET_VR
        '
        Me.Button_PRESET_VR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PRESET_VR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESET_VR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESET_VR.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Button_PRESET_VR.ForeColor = System.Drawing.Color.Black
        Me.Button_PRESET_VR.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button_PRESET_VR.Location = New System.Drawing.Point(527, 66)
        Me.Button_PRESET_VR.Name = "Button_PRESET_VR"
        Me.Button_PRESET_VR.Size = New System.Drawing.Size(110, 40)
        Me.Button_PRESET_VR.TabIndex = 1543
        Me.Button_PRESET_VR.Text = "VR Headset"
        Me.Button_PRESET_VR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_PRESET_VR, "Select VR Preset")
        Me.Button_PRESET_VR.UseCompatibleTextRendering = True
        Me.Button_PRESET_VR.UseVisualStyleBackColor = True
        '
        'Button_PRESET_DEF
        '
        Me.Button_PRESET_DEF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PRESET_DEF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESET_DEF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESET_DEF.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Button_PRESET_DEF.ForeColor = System.Drawing.Color.Black
        Me.Button_PRESET_DEF.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button_PRESET_DEF.Location = New System.Drawing.Point(527, 22)
        Me.Button_PRESET_DEF.Name = "Button_PRESET_DEF"
        Me.Button_PRESET_DEF.Size = New System.Drawing.Size(110, 40)
        Me.Button_PRESET_DEF.TabIndex = 1542
        Me.Button_PRESET_DEF.Text = "Default"
        Me.Button_PRESET_DEF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_PRESET_DEF, "Select Default Preset")
        Me.Button_PRESET_DEF.UseCompatibleTextRendering = True
        Me.Button_PRESET_DEF.UseVisualStyleBackColor = True
        '
        'Button_LOGBOOK_REFRESH
        '
        Me.Button_LOGBOOK_REFRESH.BackColor = System.Drawing.Color.Transparent
        Me.Button_LOGBOOK_REFRESH.BackgroundImage = CType(resources.GetObject("Button_LOGBOOK_REFRESH.BackgroundImage"), System.Drawing.Image)
        Me.Button_LOGBOOK_REFRESH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_LOGBOOK_REFRESH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_LOGBOOK_REFRESH.FlatAppearance.BorderSize = 0
        Me.Button_LOGBOOK_REFRESH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_LOGBOOK_REFRESH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_LOGBOOK_REFRESH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_LOGBOOK_REFRESH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_LOGBOOK_REFRESH.Location = New System.Drawing.Point(972, 2)
        Me.Button_LOGBOOK_REFRESH.Name = "Button_LOGBOOK_REFRESH"
        Me.Button_LOGBOOK_REFRESH.Size = New System.Drawing.Size(16, 16)
        Me.Button_LOGBOOK_REFRESH.TabIndex = 1558
        Me.ToolTip1.SetToolTip(Me.Button_LOGBOOK_REFRESH, "Refresh pilot stats")
        Me.Button_LOGBOOK_REFRESH.UseVisualStyleBackColor = False
        '
        'RichTextBox_LOGBOOK
        '
        Me.RichTextBox_LOGBOOK.Location = New System.Drawing.Point(1187, 563)
        Me.RichTextBox_LOGBOOK.Name = "RichTextBox_LOGBOOK"
        Me.RichTextBox_LOGBOOK.Size = New System.Drawing.Size(23, 23)
        Me.RichTextBox_LOGBOOK.TabIndex = 1336
        Me.RichTextBox_LOGBOOK.TabStop = False
        Me.RichTextBox_LOGBOOK.Text = ""
        Me.RichTextBox_LOGBOOK.Visible = False
        '
        'MetroSetLabel_PILOT_LOGBOOK
        '
        Me.MetroSetLabel_PILOT_LOGBOOK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_PILOT_LOGBOOK.IsDerivedStyle = True
        Me.MetroSetLabel_PILOT_LOGBOOK.Location = New System.Drawing.Point(905, 1)
        Me.MetroSetLabel_PILOT_LOGBOOK.Name = "MetroSetLabel_PILOT_LOGBOOK"
        Me.MetroSetLabel_PILOT_LOGBOOK.Size = New System.Drawing.Size(117, 18)
        Me.MetroSetLabel_PILOT_LOGBOOK.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PILOT_LOGBOOK.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PILOT_LOGBOOK.TabIndex = 1276
        Me.MetroSetLabel_PILOT_LOGBOOK.Text = "Pilot Stats"
        Me.MetroSetLabel_PILOT_LOGBOOK.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PILOT_LOGBOOK.ThemeName = "MetroLight"
        '
        'MetroSetLabel_GRAPHICS_05
        '
        Me.MetroSetLabel_GRAPHICS_05.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_GRAPHICS_05.IsDerivedStyle = True
        Me.MetroSetLabel_GRAPHICS_05.Location = New System.Drawing.Point(528, 552)
        Me.MetroSetLabel_GRAPHICS_05.Name = "MetroSetLabel_GRAPHICS_05"
        Me.MetroSetLabel_GRAPHICS_05.Size = New System.Drawing.Size(346, 107)
        Me.MetroSetLabel_GRAPHICS_05.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_GRAPHICS_05.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_GRAPHICS_05.TabIndex = 1272
        Me.MetroSetLabel_GRAPHICS_05.Text = resources.GetString("MetroSetLabel_GRAPHICS_05.Text")
        Me.MetroSetLabel_GRAPHICS_05.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_GRAPHICS_05.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetLabel_GRAPHICS_05, "Preset VR Settings")
        '
        'Button_MODULES_REFRESH
        '
        Me.Button_MODULES_REFRESH.BackColor = System.Drawing.Color.Transparent
        Me.Button_MODULES_REFRESH.BackgroundImage = CType(resources.GetObject("Button_MODULES_REFRESH.BackgroundImage"), System.Drawing.Image)
        Me.Button_MODULES_REFRESH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MODULES_REFRESH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MODULES_REFRESH.FlatAppearance.BorderSize = 0
        Me.Button_MODULES_REFRESH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_MODULES_REFRESH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_MODULES_REFRESH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MODULES_REFRESH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button_MODULES_REFRESH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_MODULES_REFRESH.Location = New System.Drawing.Point(1014, 330)
        Me.Button_MODULES_REFRESH.Name = "Button_MODULES_REFRESH"
        Me.Button_MODULES_REFRESH.Size = New System.Drawing.Size(16, 16)
        Me.Button_MODULES_REFRESH.TabIndex = 1559
        Me.ToolTip1.SetToolTip(Me.Button_MODULES_REFRESH, "Refresh Installed modules")
        Me.Button_MODULES_REFRESH.UseVisualStyleBackColor = False
        '
        'Button_SCAN_SIMBUILDS
        '
        Me.Button_SCAN_SIMBUILDS.BackColor = System.Drawing.Color.Transparent
        Me.Button_SCAN_SIMBUILDS.BackgroundImage = CType(resources.GetObject("Button_SCAN_SIMBUILDS.BackgroundImage"), System.Drawing.Image)
        Me.Button_SCAN_SIMBUILDS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_SCAN_SIMBUILDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SCAN_SIMBUILDS.FlatAppearance.BorderSize = 0
        Me.Button_SCAN_SIMBUILDS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_SCAN_SIMBUILDS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_SCAN_SIMBUILDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SCAN_SIMBUILDS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_SCAN_SIMBUILDS.Location = New System.Drawing.Point(67, 2)
        Me.Button_SCAN_SIMBUILDS.Name = "Button_SCAN_SIMBUILDS"
        Me.Button_SCAN_SIMBUILDS.Size = New System.Drawing.Size(16, 16)
        Me.Button_SCAN_SIMBUILDS.TabIndex = 1556
        Me.ToolTip1.SetToolTip(Me.Button_SCAN_SIMBUILDS, "Refresh Build Information")
        Me.Button_SCAN_SIMBUILDS.UseVisualStyleBackColor = False
        '
        'Button_SCAN_PRESET
        '
        Me.Button_SCAN_PRESET.BackColor = System.Drawing.Color.Transparent
        Me.Button_SCAN_PRESET.BackgroundImage = CType(resources.GetObject("Button_SCAN_PRESET.BackgroundImage"), System.Drawing.Image)
        Me.Button_SCAN_PRESET.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SCAN_PRESET.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SCAN_PRESET.FlatAppearance.BorderSize = 0
        Me.Button_SCAN_PRESET.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_SCAN_PRESET.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_SCAN_PRESET.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SCAN_PRESET.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_SCAN_PRESET.Location = New System.Drawing.Point(578, 2)
        Me.Button_SCAN_PRESET.Name = "Button_SCAN_PRESET"
        Me.Button_SCAN_PRESET.Size = New System.Drawing.Size(16, 16)
        Me.Button_SCAN_PRESET.TabIndex = 1557
        Me.ToolTip1.SetToolTip(Me.Button_SCAN_PRESET, "Refresh Profile Settings")
        Me.Button_SCAN_PRESET.UseVisualStyleBackColor = False
        '
        'MetroSetLabel_ULMODS
        '
        Me.MetroSetLabel_ULMODS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_ULMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_ULMODS.IsDerivedStyle = True
        Me.MetroSetLabel_ULMODS.Location = New System.Drawing.Point(928, 500)
        Me.MetroSetLabel_ULMODS.Name = "MetroSetLabel_ULMODS"
        Me.MetroSetLabel_ULMODS.Size = New System.Drawing.Size(28, 14)
        Me.MetroSetLabel_ULMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_ULMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_ULMODS.TabIndex = 1267
        Me.MetroSetLabel_ULMODS.Text = "0"
        Me.MetroSetLabel_ULMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_ULMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_ULMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_BUILDS
        '
        Me.MetroSetLabel_HOME_BUILDS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetLabel_HOME_BUILDS.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_BUILDS.Location = New System.Drawing.Point(25, 1)
        Me.MetroSetLabel_HOME_BUILDS.Name = "MetroSetLabel_HOME_BUILDS"
        Me.MetroSetLabel_HOME_BUILDS.Size = New System.Drawing.Size(117, 18)
        Me.MetroSetLabel_HOME_BUILDS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_BUILDS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_BUILDS.TabIndex = 1263
        Me.MetroSetLabel_HOME_BUILDS.Text = "Builds"
        Me.MetroSetLabel_HOME_BUILDS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_BUILDS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_PRESETS
        '
        Me.MetroSetLabel_HOME_PRESETS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_HOME_PRESETS.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_PRESETS.Location = New System.Drawing.Point(528, 1)
        Me.MetroSetLabel_HOME_PRESETS.Name = "MetroSetLabel_HOME_PRESETS"
        Me.MetroSetLabel_HOME_PRESETS.Size = New System.Drawing.Size(117, 18)
        Me.MetroSetLabel_HOME_PRESETS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_PRESETS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_PRESETS.TabIndex = 1262
        Me.MetroSetLabel_HOME_PRESETS.Text = "Presets"
        Me.MetroSetLabel_HOME_PRESETS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_PRESETS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_DCMODS
        '
        Me.MetroSetLabel_DCMODS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_DCMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_DCMODS.IsDerivedStyle = True
        Me.MetroSetLabel_DCMODS.Location = New System.Drawing.Point(928, 470)
        Me.MetroSetLabel_DCMODS.Name = "MetroSetLabel_DCMODS"
        Me.MetroSetLabel_DCMODS.Size = New System.Drawing.Size(28, 14)
        Me.MetroSetLabel_DCMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_DCMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_DCMODS.TabIndex = 1261
        Me.MetroSetLabel_DCMODS.Text = "0"
        Me.MetroSetLabel_DCMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_DCMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_DCMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_TOTMODS
        '
        Me.MetroSetLabel_TOTMODS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_TOTMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TOTMODS.IsDerivedStyle = True
        Me.MetroSetLabel_TOTMODS.Location = New System.Drawing.Point(928, 520)
        Me.MetroSetLabel_TOTMODS.Name = "MetroSetLabel_TOTMODS"
        Me.MetroSetLabel_TOTMODS.Size = New System.Drawing.Size(28, 14)
        Me.MetroSetLabel_TOTMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_TOTMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_TOTMODS.TabIndex = 1259
        Me.MetroSetLabel_TOTMODS.Text = "0"
        Me.MetroSetLabel_TOTMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TOTMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_TOTMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_MACMODS
        '
        Me.MetroSetLabel_MACMODS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_MACMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_MACMODS.IsDerivedStyle = True
        Me.MetroSetLabel_MACMODS.Location = New System.Drawing.Point(928, 395)
        Me.MetroSetLabel_MACMODS.Name = "MetroSetLabel_MACMODS"
        Me.MetroSetLabel_MACMODS.Size = New System.Drawing.Size(28, 14)
        Me.MetroSetLabel_MACMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_MACMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_MACMODS.TabIndex = 1258
        Me.MetroSetLabel_MACMODS.Text = "0"
        Me.MetroSetLabel_MACMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_MACMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_MACMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_THMODS
        '
        Me.MetroSetLabel_THMODS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_THMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_THMODS.IsDerivedStyle = True
        Me.MetroSetLabel_THMODS.Location = New System.Drawing.Point(928, 455)
        Me.MetroSetLabel_THMODS.Name = "MetroSetLabel_THMODS"
        Me.MetroSetLabel_THMODS.Size = New System.Drawing.Size(28, 14)
        Me.MetroSetLabel_THMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_THMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_THMODS.TabIndex = 1257
        Me.MetroSetLabel_THMODS.Text = "0"
        Me.MetroSetLabel_THMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_THMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_THMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APMODS
        '
        Me.MetroSetLabel_APMODS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_APMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_APMODS.IsDerivedStyle = True
        Me.MetroSetLabel_APMODS.Location = New System.Drawing.Point(928, 440)
        Me.MetroSetLabel_APMODS.Name = "MetroSetLabel_APMODS"
        Me.MetroSetLabel_APMODS.Size = New System.Drawing.Size(28, 14)
        Me.MetroSetLabel_APMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_APMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_APMODS.TabIndex = 1256
        Me.MetroSetLabel_APMODS.Text = "0"
        Me.MetroSetLabel_APMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_APMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_APMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_TRMODS
        '
        Me.MetroSetLabel_TRMODS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_TRMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TRMODS.IsDerivedStyle = True
        Me.MetroSetLabel_TRMODS.Location = New System.Drawing.Point(928, 425)
        Me.MetroSetLabel_TRMODS.Name = "MetroSetLabel_TRMODS"
        Me.MetroSetLabel_TRMODS.Size = New System.Drawing.Size(28, 14)
        Me.MetroSetLabel_TRMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_TRMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_TRMODS.TabIndex = 1255
        Me.MetroSetLabel_TRMODS.Text = "0"
        Me.MetroSetLabel_TRMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TRMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_TRMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CPMODS
        '
        Me.MetroSetLabel_CPMODS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_CPMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_CPMODS.IsDerivedStyle = True
        Me.MetroSetLabel_CPMODS.Location = New System.Drawing.Point(928, 410)
        Me.MetroSetLabel_CPMODS.Name = "MetroSetLabel_CPMODS"
        Me.MetroSetLabel_CPMODS.Size = New System.Drawing.Size(28, 14)
        Me.MetroSetLabel_CPMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CPMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CPMODS.TabIndex = 1254
        Me.MetroSetLabel_CPMODS.Text = "0"
        Me.MetroSetLabel_CPMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_CPMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CPMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_RWMODS
        '
        Me.MetroSetLabel_RWMODS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_RWMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_RWMODS.IsDerivedStyle = True
        Me.MetroSetLabel_RWMODS.Location = New System.Drawing.Point(928, 380)
        Me.MetroSetLabel_RWMODS.Name = "MetroSetLabel_RWMODS"
        Me.MetroSetLabel_RWMODS.Size = New System.Drawing.Size(28, 14)
        Me.MetroSetLabel_RWMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_RWMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_RWMODS.TabIndex = 1253
        Me.MetroSetLabel_RWMODS.Text = "0"
        Me.MetroSetLabel_RWMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_RWMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_RWMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRMODS
        '
        Me.MetroSetLabel_PRMODS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_PRMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_PRMODS.IsDerivedStyle = True
        Me.MetroSetLabel_PRMODS.Location = New System.Drawing.Point(928, 365)
        Me.MetroSetLabel_PRMODS.Name = "MetroSetLabel_PRMODS"
        Me.MetroSetLabel_PRMODS.Size = New System.Drawing.Size(28, 14)
        Me.MetroSetLabel_PRMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRMODS.TabIndex = 1252
        Me.MetroSetLabel_PRMODS.Text = "0"
        Me.MetroSetLabel_PRMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_PRMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_MODULES
        '
        Me.MetroSetLabel_HOME_MODULES.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetLabel_HOME_MODULES.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_MODULES.Location = New System.Drawing.Point(905, 330)
        Me.MetroSetLabel_HOME_MODULES.Name = "MetroSetLabel_HOME_MODULES"
        Me.MetroSetLabel_HOME_MODULES.Size = New System.Drawing.Size(126, 20)
        Me.MetroSetLabel_HOME_MODULES.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_MODULES.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_MODULES.TabIndex = 1251
        Me.MetroSetLabel_HOME_MODULES.Text = "Installed Modules"
        Me.MetroSetLabel_HOME_MODULES.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_MODULES.ThemeName = "MetroLight"
        '
        'MetroSetLabel_LATEST_APP_BUILD
        '
        Me.MetroSetLabel_LATEST_APP_BUILD.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_LATEST_APP_BUILD.IsDerivedStyle = True
        Me.MetroSetLabel_LATEST_APP_BUILD.Location = New System.Drawing.Point(928, 646)
        Me.MetroSetLabel_LATEST_APP_BUILD.Name = "MetroSetLabel_LATEST_APP_BUILD"
        Me.MetroSetLabel_LATEST_APP_BUILD.Size = New System.Drawing.Size(232, 15)
        Me.MetroSetLabel_LATEST_APP_BUILD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_LATEST_APP_BUILD.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_LATEST_APP_BUILD.TabIndex = 1232
        Me.MetroSetLabel_LATEST_APP_BUILD.Text = "Latest Version:"
        Me.MetroSetLabel_LATEST_APP_BUILD.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_LATEST_APP_BUILD.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPLATEST_VERSION
        '
        Me.MetroSetLabel_APPLATEST_VERSION.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_APPLATEST_VERSION.IsDerivedStyle = True
        Me.MetroSetLabel_APPLATEST_VERSION.Location = New System.Drawing.Point(928, 631)
        Me.MetroSetLabel_APPLATEST_VERSION.Name = "MetroSetLabel_APPLATEST_VERSION"
        Me.MetroSetLabel_APPLATEST_VERSION.Size = New System.Drawing.Size(232, 15)
        Me.MetroSetLabel_APPLATEST_VERSION.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_APPLATEST_VERSION.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_APPLATEST_VERSION.TabIndex = 1231
        Me.MetroSetLabel_APPLATEST_VERSION.Text = "Latest Version:"
        Me.MetroSetLabel_APPLATEST_VERSION.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_APPLATEST_VERSION.ThemeName = "MetroLight"
        '
        'MetroSetLabel_UPDATER_VER
        '
        Me.MetroSetLabel_UPDATER_VER.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_UPDATER_VER.IsDerivedStyle = True
        Me.MetroSetLabel_UPDATER_VER.Location = New System.Drawing.Point(928, 616)
        Me.MetroSetLabel_UPDATER_VER.Name = "MetroSetLabel_UPDATER_VER"
        Me.MetroSetLabel_UPDATER_VER.Size = New System.Drawing.Size(232, 15)
        Me.MetroSetLabel_UPDATER_VER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_UPDATER_VER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_UPDATER_VER.TabIndex = 1230
        Me.MetroSetLabel_UPDATER_VER.Text = "Latest Version:"
        Me.MetroSetLabel_UPDATER_VER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_UPDATER_VER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SETTINGS_LATEST_ALPHA
        '
        Me.MetroSetLabel_SETTINGS_LATEST_ALPHA.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_SETTINGS_LATEST_ALPHA.IsDerivedStyle = True
        Me.MetroSetLabel_SETTINGS_LATEST_ALPHA.Location = New System.Drawing.Point(928, 601)
        Me.MetroSetLabel_SETTINGS_LATEST_ALPHA.Name = "MetroSetLabel_SETTINGS_LATEST_ALPHA"
        Me.MetroSetLabel_SETTINGS_LATEST_ALPHA.Size = New System.Drawing.Size(232, 15)
        Me.MetroSetLabel_SETTINGS_LATEST_ALPHA.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SETTINGS_LATEST_ALPHA.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SETTINGS_LATEST_ALPHA.TabIndex = 1229
        Me.MetroSetLabel_SETTINGS_LATEST_ALPHA.Text = "Latest Version:"
        Me.MetroSetLabel_SETTINGS_LATEST_ALPHA.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SETTINGS_LATEST_ALPHA.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SETTINGS_LATEST_BETA
        '
        Me.MetroSetLabel_SETTINGS_LATEST_BETA.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_SETTINGS_LATEST_BETA.IsDerivedStyle = True
        Me.MetroSetLabel_SETTINGS_LATEST_BETA.Location = New System.Drawing.Point(928, 586)
        Me.MetroSetLabel_SETTINGS_LATEST_BETA.Name = "MetroSetLabel_SETTINGS_LATEST_BETA"
        Me.MetroSetLabel_SETTINGS_LATEST_BETA.Size = New System.Drawing.Size(232, 15)
        Me.MetroSetLabel_SETTINGS_LATEST_BETA.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SETTINGS_LATEST_BETA.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SETTINGS_LATEST_BETA.TabIndex = 1228
        Me.MetroSetLabel_SETTINGS_LATEST_BETA.Text = "Latest Version:"
        Me.MetroSetLabel_SETTINGS_LATEST_BETA.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SETTINGS_LATEST_BETA.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SETTINGS_LATEST_REL
        '
        Me.MetroSetLabel_SETTINGS_LATEST_REL.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_SETTINGS_LATEST_REL.IsDerivedStyle = True
        Me.MetroSetLabel_SETTINGS_LATEST_REL.Location = New System.Drawing.Point(928, 571)
        Me.MetroSetLabel_SETTINGS_LATEST_REL.Name = "MetroSetLabel_SETTINGS_LATEST_REL"
        Me.MetroSetLabel_SETTINGS_LATEST_REL.Size = New System.Drawing.Size(232, 15)
        Me.MetroSetLabel_SETTINGS_LATEST_REL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SETTINGS_LATEST_REL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SETTINGS_LATEST_REL.TabIndex = 1227
        Me.MetroSetLabel_SETTINGS_LATEST_REL.Text = "Latest Version:"
        Me.MetroSetLabel_SETTINGS_LATEST_REL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SETTINGS_LATEST_REL.ThemeName = "MetroLight"
        '
        'MetroSetDivider_HOME_002
        '
        Me.MetroSetDivider_HOME_002.IsDerivedStyle = True
        Me.MetroSetDivider_HOME_002.Location = New System.Drawing.Point(889, 20)
        Me.MetroSetDivider_HOME_002.Name = "MetroSetDivider_HOME_002"
        Me.MetroSetDivider_HOME_002.Orientation = MetroSet_UI.Enums.DividerStyle.Vertical
        Me.MetroSetDivider_HOME_002.Size = New System.Drawing.Size(4, 640)
        Me.MetroSetDivider_HOME_002.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetDivider_HOME_002.StyleManager = Me.StyleManager1
        Me.MetroSetDivider_HOME_002.TabIndex = 1131
        Me.MetroSetDivider_HOME_002.TabStop = False
        Me.MetroSetDivider_HOME_002.Text = "MetroSetDivider3"
        Me.MetroSetDivider_HOME_002.ThemeAuthor = "Narwin"
        Me.MetroSetDivider_HOME_002.ThemeName = "MetroLight"
        Me.MetroSetDivider_HOME_002.Thickness = 1
        '
        'PRESET_04_NAME_CLR
        '
        Me.PRESET_04_NAME_CLR.BackColor = System.Drawing.Color.White
        Me.PRESET_04_NAME_CLR.BackgroundImage = CType(resources.GetObject("PRESET_04_NAME_CLR.BackgroundImage"), System.Drawing.Image)
        Me.PRESET_04_NAME_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PRESET_04_NAME_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PRESET_04_NAME_CLR.FlatAppearance.BorderSize = 0
        Me.PRESET_04_NAME_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRESET_04_NAME_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESET_04_NAME_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PRESET_04_NAME_CLR.Location = New System.Drawing.Point(858, 89)
        Me.PRESET_04_NAME_CLR.Name = "PRESET_04_NAME_CLR"
        Me.PRESET_04_NAME_CLR.Size = New System.Drawing.Size(14, 14)
        Me.PRESET_04_NAME_CLR.TabIndex = 1555
        Me.PRESET_04_NAME_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.PRESET_04_NAME_CLR, "Clear Slot Name")
        Me.PRESET_04_NAME_CLR.UseVisualStyleBackColor = False
        '
        'PRESET_04_NAME
        '
        Me.PRESET_04_NAME.BackColor = System.Drawing.Color.White
        Me.PRESET_04_NAME.BackgroundImage = CType(resources.GetObject("PRESET_04_NAME.BackgroundImage"), System.Drawing.Image)
        Me.PRESET_04_NAME.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PRESET_04_NAME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PRESET_04_NAME.FlatAppearance.BorderSize = 0
        Me.PRESET_04_NAME.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRESET_04_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESET_04_NAME.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PRESET_04_NAME.Location = New System.Drawing.Point(839, 89)
        Me.PRESET_04_NAME.Name = "PRESET_04_NAME"
        Me.PRESET_04_NAME.Size = New System.Drawing.Size(14, 14)
        Me.PRESET_04_NAME.TabIndex = 1554
        Me.PRESET_04_NAME.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.PRESET_04_NAME, "Rename / Set Slot Name")
        Me.PRESET_04_NAME.UseVisualStyleBackColor = False
        '
        'PRESET_03_NAME_CLR
        '
        Me.PRESET_03_NAME_CLR.BackColor = System.Drawing.Color.White
        Me.PRESET_03_NAME_CLR.BackgroundImage = CType(resources.GetObject("PRESET_03_NAME_CLR.BackgroundImage"), System.Drawing.Image)
        Me.PRESET_03_NAME_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PRESET_03_NAME_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PRESET_03_NAME_CLR.FlatAppearance.BorderSize = 0
        Me.PRESET_03_NAME_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRESET_03_NAME_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESET_03_NAME_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PRESET_03_NAME_CLR.Location = New System.Drawing.Point(859, 45)
        Me.PRESET_03_NAME_CLR.Name = "PRESET_03_NAME_CLR"
        Me.PRESET_03_NAME_CLR.Size = New System.Drawing.Size(14, 14)
        Me.PRESET_03_NAME_CLR.TabIndex = 1552
        Me.PRESET_03_NAME_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.PRESET_03_NAME_CLR, "Clear Slot Name")
        Me.PRESET_03_NAME_CLR.UseVisualStyleBackColor = False
        '
        'PRESET_03_NAME
        '
        Me.PRESET_03_NAME.BackColor = System.Drawing.Color.White
        Me.PRESET_03_NAME.BackgroundImage = CType(resources.GetObject("PRESET_03_NAME.BackgroundImage"), System.Drawing.Image)
        Me.PRESET_03_NAME.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PRESET_03_NAME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PRESET_03_NAME.FlatAppearance.BorderSize = 0
        Me.PRESET_03_NAME.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRESET_03_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESET_03_NAME.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PRESET_03_NAME.Location = New System.Drawing.Point(839, 45)
        Me.PRESET_03_NAME.Name = "PRESET_03_NAME"
        Me.PRESET_03_NAME.Size = New System.Drawing.Size(14, 14)
        Me.PRESET_03_NAME.TabIndex = 1551
        Me.PRESET_03_NAME.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.PRESET_03_NAME, "Rename / Set Slot Name")
        Me.PRESET_03_NAME.UseVisualStyleBackColor = False
        '
        'PRESET_02_NAME_CLR
        '
        Me.PRESET_02_NAME_CLR.BackColor = System.Drawing.Color.White
        Me.PRESET_02_NAME_CLR.BackgroundImage = CType(resources.GetObject("PRESET_02_NAME_CLR.BackgroundImage"), System.Drawing.Image)
        Me.PRESET_02_NAME_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PRESET_02_NAME_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PRESET_02_NAME_CLR.FlatAppearance.BorderSize = 0
        Me.PRESET_02_NAME_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRESET_02_NAME_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESET_02_NAME_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PRESET_02_NAME_CLR.Location = New System.Drawing.Point(738, 89)
        Me.PRESET_02_NAME_CLR.Name = "PRESET_02_NAME_CLR"
        Me.PRESET_02_NAME_CLR.Size = New System.Drawing.Size(14, 14)
        Me.PRESET_02_NAME_CLR.TabIndex = 1549
        Me.PRESET_02_NAME_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.PRESET_02_NAME_CLR, "Clear Slot Name")
        Me.PRESET_02_NAME_CLR.UseVisualStyleBackColor = False
        '
        'PRESET_02_NAME
        '
        Me.PRESET_02_NAME.BackColor = System.Drawing.Color.White
        Me.PRESET_02_NAME.BackgroundImage = CType(resources.GetObject("PRESET_02_NAME.BackgroundImage"), System.Drawing.Image)
        Me.PRESET_02_NAME.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PRESET_02_NAME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PRESET_02_NAME.FlatAppearance.BorderSize = 0
        Me.PRESET_02_NAME.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRESET_02_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESET_02_NAME.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PRESET_02_NAME.Location = New System.Drawing.Point(719, 89)
        Me.PRESET_02_NAME.Name = "PRESET_02_NAME"
        Me.PRESET_02_NAME.Size = New System.Drawing.Size(14, 14)
        Me.PRESET_02_NAME.TabIndex = 1548
        Me.PRESET_02_NAME.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.PRESET_02_NAME, "Rename / Set Slot Name")
        Me.PRESET_02_NAME.UseVisualStyleBackColor = False
        '
        'PRESET_01_NAME_CLR
        '
        Me.PRESET_01_NAME_CLR.BackColor = System.Drawing.Color.White
        Me.PRESET_01_NAME_CLR.BackgroundImage = CType(resources.GetObject("PRESET_01_NAME_CLR.BackgroundImage"), System.Drawing.Image)
        Me.PRESET_01_NAME_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PRESET_01_NAME_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PRESET_01_NAME_CLR.FlatAppearance.BorderSize = 0
        Me.PRESET_01_NAME_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRESET_01_NAME_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESET_01_NAME_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PRESET_01_NAME_CLR.Location = New System.Drawing.Point(738, 45)
        Me.PRESET_01_NAME_CLR.Name = "PRESET_01_NAME_CLR"
        Me.PRESET_01_NAME_CLR.Size = New System.Drawing.Size(14, 14)
        Me.PRESET_01_NAME_CLR.TabIndex = 1546
        Me.PRESET_01_NAME_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.PRESET_01_NAME_CLR, "Clear Slot Name")
        Me.PRESET_01_NAME_CLR.UseVisualStyleBackColor = False
        '
        'PRESET_01_NAME
        '
        Me.PRESET_01_NAME.BackColor = System.Drawing.Color.White
        Me.PRESET_01_NAME.BackgroundImage = CType(resources.GetObject("PRESET_01_NAME.BackgroundImage"), System.Drawing.Image)
        Me.PRESET_01_NAME.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PRESET_01_NAME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PRESET_01_NAME.FlatAppearance.BorderSize = 0
        Me.PRESET_01_NAME.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRESET_01_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESET_01_NAME.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PRESET_01_NAME.Location = New System.Drawing.Point(719, 45)
        Me.PRESET_01_NAME.Name = "PRESET_01_NAME"
        Me.PRESET_01_NAME.Size = New System.Drawing.Size(14, 14)
        Me.PRESET_01_NAME.TabIndex = 1545
        Me.PRESET_01_NAME.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.PRESET_01_NAME, "Rename / Set Slot Name")
        Me.PRESET_01_NAME.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT6_NAME_CLR
        '
        Me.Button_HOME_SLOT6_NAME_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT6_NAME_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT6_NAME_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT6_NAME_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT6_NAME_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT6_NAME_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT6_NAME_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT6_NAME_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT6_NAME_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT6_NAME_CLR.Location = New System.Drawing.Point(468, 561)
        Me.Button_HOME_SLOT6_NAME_CLR.Name = "Button_HOME_SLOT6_NAME_CLR"
        Me.Button_HOME_SLOT6_NAME_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT6_NAME_CLR.TabIndex = 1541
        Me.Button_HOME_SLOT6_NAME_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT6_NAME_CLR, "Clear Slot Name")
        Me.Button_HOME_SLOT6_NAME_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT6_NAME
        '
        Me.Button_HOME_SLOT6_NAME.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT6_NAME.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT6_NAME.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT6_NAME.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT6_NAME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT6_NAME.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT6_NAME.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT6_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT6_NAME.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT6_NAME.Location = New System.Drawing.Point(443, 561)
        Me.Button_HOME_SLOT6_NAME.Name = "Button_HOME_SLOT6_NAME"
        Me.Button_HOME_SLOT6_NAME.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT6_NAME.TabIndex = 1540
        Me.Button_HOME_SLOT6_NAME.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT6_NAME, "Rename / Set Slot Name")
        Me.Button_HOME_SLOT6_NAME.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT6_SAVE_CLR
        '
        Me.Button_HOME_SLOT6_SAVE_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT6_SAVE_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT6_SAVE_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT6_SAVE_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT6_SAVE_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT6_SAVE_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT6_SAVE_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT6_SAVE_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT6_SAVE_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT6_SAVE_CLR.Location = New System.Drawing.Point(418, 561)
        Me.Button_HOME_SLOT6_SAVE_CLR.Name = "Button_HOME_SLOT6_SAVE_CLR"
        Me.Button_HOME_SLOT6_SAVE_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT6_SAVE_CLR.TabIndex = 1539
        Me.Button_HOME_SLOT6_SAVE_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT6_SAVE_CLR, "Clear Saved Games Folder")
        Me.Button_HOME_SLOT6_SAVE_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT6_SAVE
        '
        Me.Button_HOME_SLOT6_SAVE.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT6_SAVE.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT6_SAVE.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT6_SAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT6_SAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT6_SAVE.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT6_SAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT6_SAVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT6_SAVE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT6_SAVE.Location = New System.Drawing.Point(394, 561)
        Me.Button_HOME_SLOT6_SAVE.Name = "Button_HOME_SLOT6_SAVE"
        Me.Button_HOME_SLOT6_SAVE.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT6_SAVE.TabIndex = 1538
        Me.Button_HOME_SLOT6_SAVE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT6_SAVE, "Browse / Set Saved Games Folder")
        Me.Button_HOME_SLOT6_SAVE.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT6_PATH_CLR
        '
        Me.Button_HOME_SLOT6_PATH_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT6_PATH_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT6_PATH_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT6_PATH_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT6_PATH_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT6_PATH_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT6_PATH_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT6_PATH_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT6_PATH_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT6_PATH_CLR.Location = New System.Drawing.Point(368, 561)
        Me.Button_HOME_SLOT6_PATH_CLR.Name = "Button_HOME_SLOT6_PATH_CLR"
        Me.Button_HOME_SLOT6_PATH_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT6_PATH_CLR.TabIndex = 1537
        Me.Button_HOME_SLOT6_PATH_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT6_PATH_CLR, "Clear Sim Folder")
        Me.Button_HOME_SLOT6_PATH_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT6_PATH
        '
        Me.Button_HOME_SLOT6_PATH.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT6_PATH.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT6_PATH.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT6_PATH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT6_PATH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT6_PATH.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT6_PATH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT6_PATH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT6_PATH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT6_PATH.Location = New System.Drawing.Point(343, 561)
        Me.Button_HOME_SLOT6_PATH.Name = "Button_HOME_SLOT6_PATH"
        Me.Button_HOME_SLOT6_PATH.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT6_PATH.TabIndex = 1536
        Me.Button_HOME_SLOT6_PATH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT6_PATH, "Browse / Set Sim Folder")
        Me.Button_HOME_SLOT6_PATH.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT5_NAME_CLR
        '
        Me.Button_HOME_SLOT5_NAME_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT5_NAME_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT5_NAME_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT5_NAME_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT5_NAME_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT5_NAME_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT5_NAME_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT5_NAME_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT5_NAME_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub

End Class
