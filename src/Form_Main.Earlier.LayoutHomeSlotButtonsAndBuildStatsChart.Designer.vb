Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Me.MetroSetLabel_HOME_CAMP.Location = New System.Drawing.Point(961, 410)
        Me.MetroSetLabel_HOME_CAMP.Name = "MetroSetLabel_HOME_CAMP"
        Me.MetroSetLabel_HOME_CAMP.Size = New System.Drawing.Size(218, 14)
        Me.MetroSetLabel_HOME_CAMP.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_CAMP.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_CAMP.TabIndex = 1237
        Me.MetroSetLabel_HOME_CAMP.Text = "Campaign Modules Installed"
        Me.MetroSetLabel_HOME_CAMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HOME_CAMP.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_CAMP.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_ROTARY
        '
        Me.MetroSetLabel_HOME_ROTARY.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_HOME_ROTARY.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_ROTARY.Location = New System.Drawing.Point(961, 380)
        Me.MetroSetLabel_HOME_ROTARY.Name = "MetroSetLabel_HOME_ROTARY"
        Me.MetroSetLabel_HOME_ROTARY.Size = New System.Drawing.Size(243, 14)
        Me.MetroSetLabel_HOME_ROTARY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_ROTARY.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_ROTARY.TabIndex = 1235
        Me.MetroSetLabel_HOME_ROTARY.Text = "DCS Rotary Wing Aircraft Modules Installed"
        Me.MetroSetLabel_HOME_ROTARY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HOME_ROTARY.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_ROTARY.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_PROP
        '
        Me.MetroSetLabel_HOME_PROP.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_HOME_PROP.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_PROP.Location = New System.Drawing.Point(961, 365)
        Me.MetroSetLabel_HOME_PROP.Name = "MetroSetLabel_HOME_PROP"
        Me.MetroSetLabel_HOME_PROP.Size = New System.Drawing.Size(218, 14)
        Me.MetroSetLabel_HOME_PROP.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_PROP.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_PROP.TabIndex = 1249
        Me.MetroSetLabel_HOME_PROP.Text = "DCS Propeller Aircraft Modules Installed"
        Me.MetroSetLabel_HOME_PROP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HOME_PROP.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_PROP.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_JETS
        '
        Me.MetroSetLabel_HOME_JETS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_HOME_JETS.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_JETS.Location = New System.Drawing.Point(961, 350)
        Me.MetroSetLabel_HOME_JETS.Name = "MetroSetLabel_HOME_JETS"
        Me.MetroSetLabel_HOME_JETS.Size = New System.Drawing.Size(218, 14)
        Me.MetroSetLabel_HOME_JETS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_JETS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_JETS.TabIndex = 1233
        Me.MetroSetLabel_HOME_JETS.Text = "DCS Jet Aircraft Modules Installed"
        Me.MetroSetLabel_HOME_JETS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HOME_JETS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_JETS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_GRAPHICS_01
        '
        Me.MetroSetLabel_GRAPHICS_01.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_GRAPHICS_01.IsDerivedStyle = True
        Me.MetroSetLabel_GRAPHICS_01.Location = New System.Drawing.Point(528, 111)
        Me.MetroSetLabel_GRAPHICS_01.Name = "MetroSetLabel_GRAPHICS_01"
        Me.MetroSetLabel_GRAPHICS_01.Size = New System.Drawing.Size(346, 172)
        Me.MetroSetLabel_GRAPHICS_01.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_GRAPHICS_01.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_GRAPHICS_01.TabIndex = 1220
        Me.MetroSetLabel_GRAPHICS_01.Text = resources.GetString("MetroSetLabel_GRAPHICS_01.Text")
        Me.MetroSetLabel_GRAPHICS_01.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_GRAPHICS_01.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetLabel_GRAPHICS_01, "Preset Rendering Settings")
        '
        'Button_PRESET_01
        '
        Me.Button_PRESET_01.BackgroundImage = CType(resources.GetObject("Button_PRESET_01.BackgroundImage"), System.Drawing.Image)
        Me.Button_PRESET_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PRESET_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESET_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESET_01.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Button_PRESET_01.ForeColor = System.Drawing.Color.Black
        Me.Button_PRESET_01.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button_PRESET_01.Location = New System.Drawing.Point(647, 22)
        Me.Button_PRESET_01.Name = "Button_PRESET_01"
        Me.Button_PRESET_01.Size = New System.Drawing.Size(110, 40)
        Me.Button_PRESET_01.TabIndex = 1544
        Me.Button_PRESET_01.Text = "Preset #1"
        Me.Button_PRESET_01.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_PRESET_01, "Select Preset")
        Me.Button_PRESET_01.UseCompatibleTextRendering = True
        Me.Button_PRESET_01.UseVisualStyleBackColor = True
        '
        'Button_PRESET_02
        '
        Me.Button_PRESET_02.BackgroundImage = CType(resources.GetObject("Button_PRESET_02.BackgroundImage"), System.Drawing.Image)
        Me.Button_PRESET_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PRESET_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESET_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESET_02.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Button_PRESET_02.ForeColor = System.Drawing.Color.Black
        Me.Button_PRESET_02.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button_PRESET_02.Location = New System.Drawing.Point(647, 66)
        Me.Button_PRESET_02.Name = "Button_PRESET_02"
        Me.Button_PRESET_02.Size = New System.Drawing.Size(110, 40)
        Me.Button_PRESET_02.TabIndex = 1547
        Me.Button_PRESET_02.Text = "Preset #2"
        Me.Button_PRESET_02.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_PRESET_02, "Select Preset")
        Me.Button_PRESET_02.UseCompatibleTextRendering = True
        Me.Button_PRESET_02.UseVisualStyleBackColor = True
        '
        'Button_PRESET_03
        '
        Me.Button_PRESET_03.BackgroundImage = CType(resources.GetObject("Button_PRESET_03.BackgroundImage"), System.Drawing.Image)
        Me.Button_PRESET_03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PRESET_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESET_03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESET_03.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Button_PRESET_03.ForeColor = System.Drawing.Color.Black
        Me.Button_PRESET_03.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button_PRESET_03.Location = New System.Drawing.Point(767, 22)
        Me.Button_PRESET_03.Name = "Button_PRESET_03"
        Me.Button_PRESET_03.Size = New System.Drawing.Size(110, 40)
        Me.Button_PRESET_03.TabIndex = 1550
        Me.Button_PRESET_03.Text = "Preset #3"
        Me.Button_PRESET_03.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_PRESET_03, "Select Preset")
        Me.Button_PRESET_03.UseCompatibleTextRendering = True
        Me.Button_PRESET_03.UseVisualStyleBackColor = True
        '
        'Button_PRESET_04
        '
        Me.Button_PRESET_04.BackgroundImage = CType(resources.GetObject("Button_PRESET_04.BackgroundImage"), System.Drawing.Image)
        Me.Button_PRESET_04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PRESET_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESET_04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESET_04.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Button_PRESET_04.ForeColor = System.Drawing.Color.Black
        Me.Button_PRESET_04.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button_PRESET_04.Location = New System.Drawing.Point(767, 66)
        Me.Button_PRESET_04.Name = "Button_PRESET_04"
        Me.Button_PRESET_04.Size = New System.Drawing.Size(110, 40)
        Me.Button_PRESET_04.TabIndex = 1553
        Me.Button_PRESET_04.Text = "Preset #4"
        Me.Button_PRESET_04.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_PRESET_04, "Select Preset")
        Me.Button_PRESET_04.UseCompatibleTextRendering = True
        Me.Button_PRESET_04.UseVisualStyleBackColor = True
        '
        'MetroSetTile_PRESET_HIGHLIGHT
        '
        Me.MetroSetTile_PRESET_HIGHLIGHT.BackgroundImage = CType(resources.GetObject("MetroSetTile_PRESET_HIGHLIGHT.BackgroundImage"), System.Drawing.Image)
        Me.MetroSetTile_PRESET_HIGHLIGHT.Cursor = System.Windows.Forms.Cursors.Default
        Me.MetroSetTile_PRESET_HIGHLIGHT.DisabledBackColor = System.Drawing.Color.Transparent
        Me.MetroSetTile_PRESET_HIGHLIGHT.DisabledBorderColor = System.Drawing.Color.Transparent
        Me.MetroSetTile_PRESET_HIGHLIGHT.DisabledForeColor = System.Drawing.Color.Transparent
        Me.MetroSetTile_PRESET_HIGHLIGHT.Enabled = False
        Me.MetroSetTile_PRESET_HIGHLIGHT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetTile_PRESET_HIGHLIGHT.HoverBorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetTile_PRESET_HIGHLIGHT.HoverColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetTile_PRESET_HIGHLIGHT.HoverTextColor = System.Drawing.Color.White
        Me.MetroSetTile_PRESET_HIGHLIGHT.IsDerivedStyle = False
        Me.MetroSetTile_PRESET_HIGHLIGHT.Location = New System.Drawing.Point(642, 22)
        Me.MetroSetTile_PRESET_HIGHLIGHT.Name = "MetroSetTile_PRESET_HIGHLIGHT"
        Me.MetroSetTile_PRESET_HIGHLIGHT.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetTile_PRESET_HIGHLIGHT.NormalColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetTile_PRESET_HIGHLIGHT.NormalTextColor = System.Drawing.Color.White
        Me.MetroSetTile_PRESET_HIGHLIGHT.PressBorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetTile_PRESET_HIGHLIGHT.PressColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetTile_PRESET_HIGHLIGHT.PressTextColor = System.Drawing.Color.White
        Me.MetroSetTile_PRESET_HIGHLIGHT.Size = New System.Drawing.Size(120, 40)
        Me.MetroSetTile_PRESET_HIGHLIGHT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTile_PRESET_HIGHLIGHT.StyleManager = Me.StyleManager1
        Me.MetroSetTile_PRESET_HIGHLIGHT.TabIndex = 1114
        Me.MetroSetTile_PRESET_HIGHLIGHT.ThemeAuthor = "Narwin"
        Me.MetroSetTile_PRESET_HIGHLIGHT.ThemeName = "MetroLight"
        Me.MetroSetTile_PRESET_HIGHLIGHT.TileAlign = MetroSet_UI.Enums.TileAlign.Topleft
        Me.MetroSetTile_PRESET_HIGHLIGHT.Visible = False
        '
        'Button_SLOT6
        '
        Me.Button_SLOT6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SLOT6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SLOT6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SLOT6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SLOT6.ForeColor = System.Drawing.Color.Black
        Me.Button_SLOT6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SLOT6.Location = New System.Drawing.Point(25, 557)
        Me.Button_SLOT6.Name = "Button_SLOT6"
        Me.Button_SLOT6.Size = New System.Drawing.Size(465, 100)
        Me.Button_SLOT6.TabIndex = 1535
        Me.Button_SLOT6.Text = resources.GetString("Button_SLOT6.Text")
        Me.Button_SLOT6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SLOT6, "Select SIM Slot #6")
        Me.Button_SLOT6.UseVisualStyleBackColor = True
        '
        'Button_SLOT5
        '
        Me.Button_SLOT5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SLOT5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SLOT5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SLOT5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SLOT5.ForeColor = System.Drawing.Color.Black
        Me.Button_SLOT5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SLOT5.Location = New System.Drawing.Point(25, 450)
        Me.Button_SLOT5.Name = "Button_SLOT5"
        Me.Button_SLOT5.Size = New System.Drawing.Size(465, 100)
        Me.Button_SLOT5.TabIndex = 1528
        Me.Button_SLOT5.Text = resources.GetString("Button_SLOT5.Text")
        Me.Button_SLOT5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SLOT5, "Select SIM Slot #5")
        Me.Button_SLOT5.UseVisualStyleBackColor = True
        '
        'Button_SLOT1
        '
        Me.Button_SLOT1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SLOT1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SLOT1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SLOT1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SLOT1.ForeColor = System.Drawing.Color.Black
        Me.Button_SLOT1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SLOT1.Location = New System.Drawing.Point(25, 22)
        Me.Button_SLOT1.Name = "Button_SLOT1"
        Me.Button_SLOT1.Size = New System.Drawing.Size(465, 100)
        Me.Button_SLOT1.TabIndex = 1500
        Me.Button_SLOT1.Text = resources.GetString("Button_SLOT1.Text")
        Me.Button_SLOT1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SLOT1, "Select SIM Slot #1")
        Me.Button_SLOT1.UseVisualStyleBackColor = True
        '
        'Button_SLOT2
        '
        Me.Button_SLOT2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SLOT2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SLOT2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SLOT2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SLOT2.ForeColor = System.Drawing.Color.Black
        Me.Button_SLOT2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SLOT2.Location = New System.Drawing.Point(25, 129)
        Me.Button_SLOT2.Name = "Button_SLOT2"
        Me.Button_SLOT2.Size = New System.Drawing.Size(465, 100)
        Me.Button_SLOT2.TabIndex = 1507
        Me.Button_SLOT2.Text = resources.GetString("Button_SLOT2.Text")
        Me.Button_SLOT2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SLOT2, "Select SIM Slot #2")
        Me.Button_SLOT2.UseVisualStyleBackColor = True
        '
        'Button_SLOT3
        '
        Me.Button_SLOT3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SLOT3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SLOT3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SLOT3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SLOT3.ForeColor = System.Drawing.Color.Black
        Me.Button_SLOT3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SLOT3.Location = New System.Drawing.Point(25, 236)
        Me.Button_SLOT3.Name = "Button_SLOT3"
        Me.Button_SLOT3.Size = New System.Drawing.Size(465, 100)
        Me.Button_SLOT3.TabIndex = 1514
        Me.Button_SLOT3.Text = resources.GetString("Button_SLOT3.Text")
        Me.Button_SLOT3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SLOT3, "Select SIM Slot #3")
        Me.Button_SLOT3.UseVisualStyleBackColor = True
        '
        'Button_SLOT4
        '
        Me.Button_SLOT4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SLOT4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SLOT4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SLOT4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SLOT4.ForeColor = System.Drawing.Color.Black
        Me.Button_SLOT4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SLOT4.Location = New System.Drawing.Point(25, 343)
        Me.Button_SLOT4.Name = "Button_SLOT4"
        Me.Button_SLOT4.Size = New System.Drawing.Size(465, 100)
        Me.Button_SLOT4.TabIndex = 1521
        Me.Button_SLOT4.Text = resources.GetString("Button_SLOT4.Text")
        Me.Button_SLOT4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SLOT4, "Select SIM Slot #4")
        Me.Button_SLOT4.UseVisualStyleBackColor = True
        '
        'BUILDS_SLOT_HIGHLIGHT
        '
        Me.BUILDS_SLOT_HIGHLIGHT.BackgroundImage = CType(resources.GetObject("BUILDS_SLOT_HIGHLIGHT.BackgroundImage"), System.Drawing.Image)
        Me.BUILDS_SLOT_HIGHLIGHT.Cursor = System.Windows.Forms.Cursors.Default
        Me.BUILDS_SLOT_HIGHLIGHT.DisabledBackColor = System.Drawing.Color.Transparent
        Me.BUILDS_SLOT_HIGHLIGHT.DisabledBorderColor = System.Drawing.Color.Transparent
        Me.BUILDS_SLOT_HIGHLIGHT.DisabledForeColor = System.Drawing.Color.Transparent
        Me.BUILDS_SLOT_HIGHLIGHT.Enabled = False
        Me.BUILDS_SLOT_HIGHLIGHT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUILDS_SLOT_HIGHLIGHT.HoverBorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BUILDS_SLOT_HIGHLIGHT.HoverColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BUILDS_SLOT_HIGHLIGHT.HoverTextColor = System.Drawing.Color.White
        Me.BUILDS_SLOT_HIGHLIGHT.IsDerivedStyle = False
        Me.BUILDS_SLOT_HIGHLIGHT.Location = New System.Drawing.Point(7, 22)
        Me.BUILDS_SLOT_HIGHLIGHT.Name = "BUILDS_SLOT_HIGHLIGHT"
        Me.BUILDS_SLOT_HIGHLIGHT.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BUILDS_SLOT_HIGHLIGHT.NormalColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BUILDS_SLOT_HIGHLIGHT.NormalTextColor = System.Drawing.Color.White
        Me.BUILDS_SLOT_HIGHLIGHT.PressBorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BUILDS_SLOT_HIGHLIGHT.PressColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BUILDS_SLOT_HIGHLIGHT.PressTextColor = System.Drawing.Color.White
        Me.BUILDS_SLOT_HIGHLIGHT.Size = New System.Drawing.Size(500, 100)
        Me.BUILDS_SLOT_HIGHLIGHT.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILDS_SLOT_HIGHLIGHT.StyleManager = Me.StyleManager1
        Me.BUILDS_SLOT_HIGHLIGHT.TabIndex = 1102
        Me.BUILDS_SLOT_HIGHLIGHT.ThemeAuthor = "Narwin"
        Me.BUILDS_SLOT_HIGHLIGHT.ThemeName = "MetroLight"
        Me.BUILDS_SLOT_HIGHLIGHT.TileAlign = MetroSet_UI.Enums.TileAlign.Topleft
        Me.BUILDS_SLOT_HIGHLIGHT.Visible = False
        '
        'MetroSetLabel_PILOT_LOGBOOK_03
        '
        Me.MetroSetLabel_PILOT_LOGBOOK_03.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_PILOT_LOGBOOK_03.IsDerivedStyle = True
        Me.MetroSetLabel_PILOT_LOGBOOK_03.Location = New System.Drawing.Point(912, 225)
        Me.MetroSetLabel_PILOT_LOGBOOK_03.Name = "MetroSetLabel_PILOT_LOGBOOK_03"
        Me.MetroSetLabel_PILOT_LOGBOOK_03.Size = New System.Drawing.Size(297, 90)
        Me.MetroSetLabel_PILOT_LOGBOOK_03.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PILOT_LOGBOOK_03.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PILOT_LOGBOOK_03.TabIndex = 1277
        Me.MetroSetLabel_PILOT_LOGBOOK_03.Text = "Pilot Mission Statistics" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Air To Air Kills:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Air To Ground " &
    "Kills:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Deaths:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Kill : Death Ratio:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Friendly Fire AA:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Friendly Fire AG:"
        Me.MetroSetLabel_PILOT_LOGBOOK_03.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PILOT_LOGBOOK_03.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetLabel_PILOT_LOGBOOK_03, "Pilot Mission Statistics")
        '
        'MetroSetLabel_GRAPHICS_03
        '
        Me.MetroSetLabel_GRAPHICS_03.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_GRAPHICS_03.IsDerivedStyle = True
        Me.MetroSetLabel_GRAPHICS_03.Location = New System.Drawing.Point(528, 390)
        Me.MetroSetLabel_GRAPHICS_03.Name = "MetroSetLabel_GRAPHICS_03"
        Me.MetroSetLabel_GRAPHICS_03.Size = New System.Drawing.Size(349, 68)
        Me.MetroSetLabel_GRAPHICS_03.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_GRAPHICS_03.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_GRAPHICS_03.TabIndex = 1222
        Me.MetroSetLabel_GRAPHICS_03.Text = "Profile Lighting and Shadow Settings:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Object Shadows Quality:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Secondary " &
    "Shadows:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Terrain Object Shadows:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Cockpit Global Illumination:"
        Me.MetroSetLabel_GRAPHICS_03.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_GRAPHICS_03.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetLabel_GRAPHICS_03, "Preset Lighting and Shadow Settings")
        '
        'MetroSetLabel_GRAPHICS_04
        '
        Me.MetroSetLabel_GRAPHICS_04.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_GRAPHICS_04.IsDerivedStyle = True
        Me.MetroSetLabel_GRAPHICS_04.Location = New System.Drawing.Point(528, 458)
        Me.MetroSetLabel_GRAPHICS_04.Name = "MetroSetLabel_GRAPHICS_04"
        Me.MetroSetLabel_GRAPHICS_04.Size = New System.Drawing.Size(346, 95)
        Me.MetroSetLabel_GRAPHICS_04.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_GRAPHICS_04.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_GRAPHICS_04.TabIndex = 1223
        Me.MetroSetLabel_GRAPHICS_04.Text = "Profile Scenery Settings:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Terrain Textures Setting:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Visible Range:" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Preload Radius:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Civilian Traffice Density:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Atmosphere " &
    "/ Clouds Quality:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Water Rendering Quality:"
        Me.MetroSetLabel_GRAPHICS_04.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_GRAPHICS_04.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetLabel_GRAPHICS_04, "Preset Scenery Settings")
        '
        'MetroSetLabel_GRAPHICS_02
        '
        Me.MetroSetLabel_GRAPHICS_02.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_GRAPHICS_02.IsDerivedStyle = True
        Me.MetroSetLabel_GRAPHICS_02.Location = New System.Drawing.Point(528, 283)
        Me.MetroSetLabel_GRAPHICS_02.Name = "MetroSetLabel_GRAPHICS_02"
        Me.MetroSetLabel_GRAPHICS_02.Size = New System.Drawing.Size(349, 107)
        Me.MetroSetLabel_GRAPHICS_02.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_GRAPHICS_02.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_GRAPHICS_02.TabIndex = 1221
        Me.MetroSetLabel_GRAPHICS_02.Text = resources.GetString("MetroSetLabel_GRAPHICS_02.Text")
        Me.MetroSetLabel_GRAPHICS_02.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_GRAPHICS_02.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetLabel_GRAPHICS_02, "Preset Shader Settings")
        '
        'MetroSetLabel_PILOT_LOGBOOK_02
        '
        Me.MetroSetLabel_PILOT_LOGBOOK_02.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_PILOT_LOGBOOK_02.IsDerivedStyle = True
        Me.MetroSetLabel_PILOT_LOGBOOK_02.Location = New System.Drawing.Point(912, 116)
        Me.MetroSetLabel_PILOT_LOGBOOK_02.Name = "MetroSetLabel_PILOT_LOGBOOK_02"
        Me.MetroSetLabel_PILOT_LOGBOOK_02.Size = New System.Drawing.Size(294, 109)
        Me.MetroSetLabel_PILOT_LOGBOOK_02.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PILOT_LOGBOOK_02.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PILOT_LOGBOOK_02.TabIndex = 1275
        Me.MetroSetLabel_PILOT_LOGBOOK_02.Text = resources.GetString("MetroSetLabel_PILOT_LOGBOOK_02.Text")
        Me.MetroSetLabel_PILOT_LOGBOOK_02.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PILOT_LOGBOOK_02.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetLabel_PILOT_LOGBOOK_02, "Pilot Flight Statistics")
        '
        'MetroSetLabel_PILOT_LOGBOOK_01
        '
        Me.MetroSetLabel_PILOT_LOGBOOK_01.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_PILOT_LOGBOOK_01.IsDerivedStyle = True
        Me.MetroSetLabel_PILOT_LOGBOOK_01.Location = New System.Drawing.Point(912, 19)
        Me.MetroSetLabel_PILOT_LOGBOOK_01.Name = "MetroSetLabel_PILOT_LOGBOOK_01"
        Me.MetroSetLabel_PILOT_LOGBOOK_01.Size = New System.Drawing.Size(297, 98)
        Me.MetroSetLabel_PILOT_LOGBOOK_01.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PILOT_LOGBOOK_01.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PILOT_LOGBOOK_01.TabIndex = 1274
        Me.MetroSetLabel_PILOT_LOGBOOK_01.Text = "Pilot Profile Information" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Pilot Nation:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Pilot Name:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Pilot Callsign:" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Pilot Rank:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Pilot Sqn.:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Pilot Commission Date:"
        Me.MetroSetLabel_PILOT_LOGBOOK_01.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PILOT_LOGBOOK_01.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetLabel_PILOT_LOGBOOK_01, "Pilot Profile Information")
        '
        'TAB_CONTROL_MAIN_BUILD_MANAGE
        '
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Controls.Add(Me.MetroSetTabControl_BUILD_MGMNT)
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Font = Nothing
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Name = "TAB_CONTROL_MAIN_BUILD_MANAGE"
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Size = New System.Drawing.Size(1236, 666)
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.TabIndex = 8
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Text = "Build Manager / Stats"
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.ToolTipText = Nothing
        '
        'MetroSetTabControl_BUILD_MGMNT
        '
        Me.MetroSetTabControl_BUILD_MGMNT.AnimateEasingType = MetroSet_UI.Enums.EasingType.CubeOut
        Me.MetroSetTabControl_BUILD_MGMNT.AnimateTime = 200
        Me.MetroSetTabControl_BUILD_MGMNT.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetTabControl_BUILD_MGMNT.Controls.Add(Me.TAB_CONTROL_BUILD_MGMENT_SIM)
        Me.MetroSetTabControl_BUILD_MGMNT.Controls.Add(Me.TAB_CONTROL_BUILD_MGMENT_SG)
        Me.MetroSetTabControl_BUILD_MGMNT.Cursor = System.Windows.Forms.Cursors.Default
        Me.MetroSetTabControl_BUILD_MGMNT.IsDerivedStyle = True
        Me.MetroSetTabControl_BUILD_MGMNT.ItemSize = New System.Drawing.Size(100, 38)
        Me.MetroSetTabControl_BUILD_MGMNT.Location = New System.Drawing.Point(0, 0)
        Me.MetroSetTabControl_BUILD_MGMNT.Name = "MetroSetTabControl_BUILD_MGMNT"
        Me.MetroSetTabControl_BUILD_MGMNT.SelectedIndex = 1
        Me.MetroSetTabControl_BUILD_MGMNT.SelectedTextColor = System.Drawing.Color.White
        Me.MetroSetTabControl_BUILD_MGMNT.Size = New System.Drawing.Size(1237, 663)
        Me.MetroSetTabControl_BUILD_MGMNT.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MetroSetTabControl_BUILD_MGMNT.Speed = 100
        Me.MetroSetTabControl_BUILD_MGMNT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTabControl_BUILD_MGMNT.StyleManager = Me.StyleManager1
        Me.MetroSetTabControl_BUILD_MGMNT.TabIndex = 2046
        Me.MetroSetTabControl_BUILD_MGMNT.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
        Me.MetroSetTabControl_BUILD_MGMNT.ThemeAuthor = "Narwin"
        Me.MetroSetTabControl_BUILD_MGMNT.ThemeName = "MetroLight"
        Me.MetroSetTabControl_BUILD_MGMNT.UnselectedTextColor = System.Drawing.Color.Gray
        Me.MetroSetTabControl_BUILD_MGMNT.UseAnimation = False
        '
        'TAB_CONTROL_BUILD_MGMENT_SIM
        '
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.Chart_BUILD_STATS)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_DCS_MOD_STATS)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_UL_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_UT_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_STATS_UNLC)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_ULMODS_BM)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_STATS_UTIL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_UTMODS_BM)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_DC_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_FC_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_TH_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_AP_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_TR_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_CP_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_RW_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_PR_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_DCMODS_BM_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_STATS_DISC)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_DCMODS_BM)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_FCMACMODS_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_THMODS_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_APMODS_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_TRMODS_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_CPMODS_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_RWMODS_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_WBMODS_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_JTMODS_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_STATS_PROP)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_PRMODS_BM)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_STATS_TOTL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_TOTMODS_BM)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_STATS_FCMC)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_FCMACMODS_BM)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_STATS_TECH)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_THMODS_BM)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_STATS_ATPK)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_APMODS_BM)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_STATS_TRRN)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_TRMODS_BM)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_STATS_CAMP)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_CPMODS_BM)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_STATS_HELO)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_RWMODS_BM)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_STATS_JETS)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_JTMODS_BM)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_JT_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.Button_MANAGE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.Button_SCAN_DETAILS)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_SCAN_STATUS)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetDivider_BUILD_MANAGEMENT_001)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_DCS_INSTALL_STATS)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_BUILD_TERRAINSHADERS)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_TRNSHDR)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_CORE_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_BUILD_COREFILES)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_CORE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_CAMP_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_TECH_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_TERRAIN_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_AIRC_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_TOTAL_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_BUILD_CAMPAIGN)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_BUILD_TECH)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_BUILD_TERRAINS)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_BUILD_AIRCRAFT)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_BUILD_TOTALMODULES)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_BUILD_TOTAL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_CAMP)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_TECH)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_TERRAIN)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_AIRCRAFT)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_TOT_MOD)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.MetroSetLabel_STATS_DCSTOTAL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Name = "TAB_CONTROL_BUILD_MGMENT_SIM"
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Size = New System.Drawing.Size(1229, 617)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.TabIndex = 0
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Text = "Simulator / Core Files"
        '
        'Chart_BUILD_STATS
        '
        Me.Chart_BUILD_STATS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Chart_BUILD_STATS.BackColor = System.Drawing.Color.Transparent
        Me.Chart_BUILD_STATS.BorderlineColor = System.Drawing.Color.DimGray
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "ChartArea1"
        Me.Chart_BUILD_STATS.ChartAreas.Add(ChartArea1)
        Legend1.AutoFitMinFontSize = 8
        Legend1.BackColor = System.Drawing.Color.LightGray
        Legend1.BackSecondaryColor = System.Drawing.Color.Transparent
        Legend1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend_BUILD_SIZES"
        Legend1.Title = "Build Statistics"
        Legend1.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chart_BUILD_STATS.Legends.Add(Legend1)
        Me.Chart_BUILD_STATS.Location = New System.Drawing.Point(523, 20)
        Me.Chart_BUILD_STATS.Name = "Chart_BUILD_STATS"
        Me.Chart_BUILD_STATS.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Me.Chart_BUILD_STATS.Size = New System.Drawing.Size(700, 460)
        Me.Chart_BUILD_STATS.TabIndex = 2074
        Me.Chart_BUILD_STATS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Chart_BUILD_STATS, "Build Size By Category")
        '
        'MetroSetLabel_DCS_MOD_STATS
        '
        Me.MetroSetLabel_DCS_MOD_STATS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_DCS_MOD_STATS.IsDerivedStyle = True
        Me.MetroSetLabel_DCS_MOD_STATS.Location = New System.Drawing.Point(0, 247)
        Me.MetroSetLabel_DCS_MOD_STATS.Name = "MetroSetLabel_DCS_MOD_STATS"
        Me.MetroSetLabel_DCS_MOD_STATS.Size = New System.Drawing.Size(454, 18)
        Me.MetroSetLabel_DCS_MOD_STATS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_DCS_MOD_STATS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_DCS_MOD_STATS.TabIndex = 2073
        Me.MetroSetLabel_DCS_MOD_STATS.Text = "Simulator Installed Module Statistics: (Sizes require Deep Scan Enabled)"
        Me.MetroSetLabel_DCS_MOD_STATS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_DCS_MOD_STATS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_DCS_MOD_STATS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_UL_SIZE
        '
        Me.MetroSetLabel_UL_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_UL_SIZE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_UL_SIZE.IsDerivedStyle = True
        Me.MetroSetLabel_UL_SIZE.Location = New System.Drawing.Point(396, 445)
        Me.MetroSetLabel_UL_SIZE.Name = "MetroSetLabel_UL_SIZE"
        Me.MetroSetLabel_UL_SIZE.Size = New System.Drawing.Size(70, 18)
        Me.MetroSetLabel_UL_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_UL_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_UL_SIZE.TabIndex = 2072
        Me.MetroSetLabel_UL_SIZE.Text = "0.00 GB"
        Me.MetroSetLabel_UL_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_UL_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_UL_SIZE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_UT_SIZE
        '
        Me.MetroSetLabel_UT_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_UT_SIZE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_UT_SIZE.IsDerivedStyle = True
        Me.MetroSetLabel_UT_SIZE.Location = New System.Drawing.Point(396, 427)
        Me.MetroSetLabel_UT_SIZE.Name = "MetroSetLabel_UT_SIZE"
        Me.MetroSetLabel_UT_SIZE.Size = New System.Drawing.Size(70, 18)
        Me.MetroSetLabel_UT_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_UT_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_UT_SIZE.TabIndex = 2071
        Me.MetroSetLabel_UT_SIZE.Text = "0.00 GB"
        Me.MetroSetLabel_UT_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_UT_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_UT_SIZE.ThemeName = "MetroLight"
        '
        'BUILD_STATS_UNLC
        '
        Me.BUILD_STATS_UNLC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_STATS_UNLC.IsDerivedStyle = True
        Me.BUILD_STATS_UNLC.Location = New System.Drawing.Point(76, 445)
        Me.BUILD_STATS_UNLC.Name = "BUILD_STATS_UNLC"
        Me.BUILD_STATS_UNLC.Size = New System.Drawing.Size(208, 18)
        Me.BUILD_STATS_UNLC.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_STATS_UNLC.StyleManager = Me.StyleManager1
        Me.BUILD_STATS_UNLC.TabIndex = 2069
        Me.BUILD_STATS_UNLC.Text = "Unlicensed Modules Installed:"
        Me.BUILD_STATS_UNLC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_STATS_UNLC.ThemeAuthor = "Narwin"
        Me.BUILD_STATS_UNLC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ULMODS_BM
        '
        Me.MetroSetLabel_ULMODS_BM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_ULMODS_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_ULMODS_BM.IsDerivedStyle = True
        Me.MetroSetLabel_ULMODS_BM.Location = New System.Drawing.Point(286, 444)
        Me.MetroSetLabel_ULMODS_BM.Name = "MetroSetLabel_ULMODS_BM"
        Me.MetroSetLabel_ULMODS_BM.Size = New System.Drawing.Size(39, 18)
        Me.MetroSetLabel_ULMODS_BM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_ULMODS_BM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_ULMODS_BM.TabIndex = 2070
        Me.MetroSetLabel_ULMODS_BM.Text = "0"
        Me.MetroSetLabel_ULMODS_BM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_ULMODS_BM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_ULMODS_BM.ThemeName = "MetroLight"
        '
        'BUILD_STATS_UTIL
        '
        Me.BUILD_STATS_UTIL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_STATS_UTIL.IsDerivedStyle = True
        Me.BUILD_STATS_UTIL.Location = New System.Drawing.Point(76, 427)
        Me.BUILD_STATS_UTIL.Name = "BUILD_STATS_UTIL"
        Me.BUILD_STATS_UTIL.Size = New System.Drawing.Size(208, 18)
        Me.BUILD_STATS_UTIL.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_STATS_UTIL.StyleManager = Me.StyleManager1
        Me.BUILD_STATS_UTIL.TabIndex = 2067
        Me.BUILD_STATS_UTIL.Text = " Utility Modules Installed:"
        Me.BUILD_STATS_UTIL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_STATS_UTIL.ThemeAuthor = "Narwin"
        Me.BUILD_STATS_UTIL.ThemeName = "MetroLight"
        '
        'MetroSetLabel_UTMODS_BM
        '
        Me.MetroSetLabel_UTMODS_BM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_UTMODS_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_UTMODS_BM.IsDerivedStyle = True
        Me.MetroSetLabel_UTMODS_BM.Location = New System.Drawing.Point(286, 427)
        Me.MetroSetLabel_UTMODS_BM.Name = "MetroSetLabel_UTMODS_BM"
        Me.MetroSetLabel_UTMODS_BM.Size = New System.Drawing.Size(39, 18)
        Me.MetroSetLabel_UTMODS_BM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_UTMODS_BM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_UTMODS_BM.TabIndex = 2068
        Me.MetroSetLabel_UTMODS_BM.Text = "0"
        Me.MetroSetLabel_UTMODS_BM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_UTMODS_BM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_UTMODS_BM.ThemeName = "MetroLight"
        '
        'MetroSetLabel_DC_SIZE
        '
        Me.MetroSetLabel_DC_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_DC_SIZE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_DC_SIZE.IsDerivedStyle = True
        Me.MetroSetLabel_DC_SIZE.Location = New System.Drawing.Point(396, 409)
        Me.MetroSetLabel_DC_SIZE.Name = "MetroSetLabel_DC_SIZE"
        Me.MetroSetLabel_DC_SIZE.Size = New System.Drawing.Size(70, 18)
        Me.MetroSetLabel_DC_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_DC_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_DC_SIZE.TabIndex = 2066
        Me.MetroSetLabel_DC_SIZE.Text = "0.00 GB"
        Me.MetroSetLabel_DC_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_DC_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_DC_SIZE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_FC_SIZE
        '
        Me.MetroSetLabel_FC_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_FC_SIZE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_FC_SIZE.IsDerivedStyle = True
        Me.MetroSetLabel_FC_SIZE.Location = New System.Drawing.Point(396, 319)
        Me.MetroSetLabel_FC_SIZE.Name = "MetroSetLabel_FC_SIZE"
        Me.MetroSetLabel_FC_SIZE.Size = New System.Drawing.Size(70, 18)
        Me.MetroSetLabel_FC_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_FC_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_FC_SIZE.TabIndex = 2065
        Me.MetroSetLabel_FC_SIZE.Text = "0.00 GB"
        Me.MetroSetLabel_FC_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_FC_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_FC_SIZE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_TH_SIZE
        '
        Me.MetroSetLabel_TH_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_TH_SIZE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TH_SIZE.IsDerivedStyle = True
        Me.MetroSetLabel_TH_SIZE.Location = New System.Drawing.Point(396, 391)
        Me.MetroSetLabel_TH_SIZE.Name = "MetroSetLabel_TH_SIZE"
        Me.MetroSetLabel_TH_SIZE.Size = New System.Drawing.Size(70, 18)
        Me.MetroSetLabel_TH_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_TH_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_TH_SIZE.TabIndex = 2064
        Me.MetroSetLabel_TH_SIZE.Text = "0.00 GB"
        Me.MetroSetLabel_TH_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TH_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_TH_SIZE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_AP_SIZE
        '
        Me.MetroSetLabel_AP_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_AP_SIZE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_AP_SIZE.IsDerivedStyle = True
        Me.MetroSetLabel_AP_SIZE.Location = New System.Drawing.Point(396, 373)
        Me.MetroSetLabel_AP_SIZE.Name = "MetroSetLabel_AP_SIZE"
        Me.MetroSetLabel_AP_SIZE.Size = New System.Drawing.Size(70, 18)
        Me.MetroSetLabel_AP_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_AP_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_AP_SIZE.TabIndex = 2063
        Me.MetroSetLabel_AP_SIZE.Text = "0.00 GB"
        Me.MetroSetLabel_AP_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_AP_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_AP_SIZE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_TR_SIZE
        '
        Me.MetroSetLabel_TR_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_TR_SIZE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TR_SIZE.IsDerivedStyle = True
        Me.MetroSetLabel_TR_SIZE.Location = New System.Drawing.Point(396, 355)
        Me.MetroSetLabel_TR_SIZE.Name = "MetroSetLabel_TR_SIZE"
        Me.MetroSetLabel_TR_SIZE.Size = New System.Drawing.Size(70, 18)
        Me.MetroSetLabel_TR_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_TR_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_TR_SIZE.TabIndex = 2062
        Me.MetroSetLabel_TR_SIZE.Text = "0.00 GB"
        Me.MetroSetLabel_TR_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TR_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_TR_SIZE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CP_SIZE
        '
        Me.MetroSetLabel_CP_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CP_SIZE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_CP_SIZE.IsDerivedStyle = True
        Me.MetroSetLabel_CP_SIZE.Location = New System.Drawing.Point(396, 337)
        Me.MetroSetLabel_CP_SIZE.Name = "MetroSetLabel_CP_SIZE"
        Me.MetroSetLabel_CP_SIZE.Size = New System.Drawing.Size(70, 18)
        Me.MetroSetLabel_CP_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CP_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CP_SIZE.TabIndex = 2061
        Me.MetroSetLabel_CP_SIZE.Text = "0.00 GB"
        Me.MetroSetLabel_CP_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_CP_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CP_SIZE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_RW_SIZE
        '
        Me.MetroSetLabel_RW_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_RW_SIZE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_RW_SIZE.IsDerivedStyle = True
        Me.MetroSetLabel_RW_SIZE.Location = New System.Drawing.Point(396, 301)
        Me.MetroSetLabel_RW_SIZE.Name = "MetroSetLabel_RW_SIZE"
        Me.MetroSetLabel_RW_SIZE.Size = New System.Drawing.Size(70, 18)
        Me.MetroSetLabel_RW_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_RW_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_RW_SIZE.TabIndex = 2060
        Me.MetroSetLabel_RW_SIZE.Text = "0.00 GB"
        Me.MetroSetLabel_RW_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_RW_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_RW_SIZE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PR_SIZE
        '
        Me.MetroSetLabel_PR_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PR_SIZE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_PR_SIZE.IsDerivedStyle = True
        Me.MetroSetLabel_PR_SIZE.Location = New System.Drawing.Point(396, 283)
        Me.MetroSetLabel_PR_SIZE.Name = "MetroSetLabel_PR_SIZE"
    End Sub
End Class
