Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Dim ChartArea11 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend9 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Me.TAB_CONTROL_INFORMATION.ItemSize = New System.Drawing.Size(100, 38)
        Me.TAB_CONTROL_INFORMATION.Location = New System.Drawing.Point(525, 0)
        Me.TAB_CONTROL_INFORMATION.Name = "TAB_CONTROL_INFORMATION"
        Me.TAB_CONTROL_INFORMATION.SelectedIndex = 0
        Me.TAB_CONTROL_INFORMATION.SelectedTextColor = System.Drawing.Color.White
        Me.TAB_CONTROL_INFORMATION.Size = New System.Drawing.Size(690, 400)
        Me.TAB_CONTROL_INFORMATION.SizeMode = System.Windows.Forms.TabSizeMode.[Fixed]
        Me.TAB_CONTROL_INFORMATION.Speed = 100
        Me.TAB_CONTROL_INFORMATION.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_INFORMATION.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_INFORMATION.TabIndex = 910
        Me.TAB_CONTROL_INFORMATION.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
        Me.TAB_CONTROL_INFORMATION.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_INFORMATION.ThemeName = "MetroLight"
        Me.TAB_CONTROL_INFORMATION.UnselectedTextColor = System.Drawing.Color.Gray
        Me.TAB_CONTROL_INFORMATION.UseAnimation = False
        '
        'TAB_CONTROL_INFORMATION_PRESETS
        '
        Me.TAB_CONTROL_INFORMATION_PRESETS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_INFORMATION_PRESETS.Controls.Add(Me.HOME_PRESET_05)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Controls.Add(Me.HOME_PRESET_DEF)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Controls.Add(Me.HOME_PRESET_04)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Controls.Add(Me.HOME_PRESET_03)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Controls.Add(Me.HOME_PRESET_02)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Controls.Add(Me.HOME_PRESET_01)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Controls.Add(Me.HOME_PRESET_VR)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Controls.Add(Me.HOME_PRESET_RENDERING_DATA)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Controls.Add(Me.HOME_PRESET_SCENERY_DATA)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Controls.Add(Me.HOME_PRESET_SHADER_DATA)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Controls.Add(Me.HOME_PRESET_LIGHTING_DATA)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Controls.Add(Me.HOME_PRESET_VIRTUALREALITY_DATA)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Font = Nothing
        Me.TAB_CONTROL_INFORMATION_PRESETS.ImageIndex = 0
        Me.TAB_CONTROL_INFORMATION_PRESETS.ImageKey = Nothing
        Me.TAB_CONTROL_INFORMATION_PRESETS.IsDerivedStyle = True
        Me.TAB_CONTROL_INFORMATION_PRESETS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Name = "TAB_CONTROL_INFORMATION_PRESETS"
        Me.TAB_CONTROL_INFORMATION_PRESETS.Size = New System.Drawing.Size(682, 354)
        Me.TAB_CONTROL_INFORMATION_PRESETS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_INFORMATION_PRESETS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_INFORMATION_PRESETS.TabIndex = 0
        Me.TAB_CONTROL_INFORMATION_PRESETS.Text = "Preset Select | Information"
        Me.TAB_CONTROL_INFORMATION_PRESETS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_INFORMATION_PRESETS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_INFORMATION_PRESETS.ToolTipText = Nothing
        '
        'HOME_PRESET_05
        '
        Me.HOME_PRESET_05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PRESET_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PRESET_05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PRESET_05.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PRESET_05.ForeColor = System.Drawing.Color.Black
        Me.HOME_PRESET_05.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.HOME_PRESET_05.Location = New System.Drawing.Point(3, 228)
        Me.HOME_PRESET_05.Name = "HOME_PRESET_05"
        Me.HOME_PRESET_05.Size = New System.Drawing.Size(125, 40)
        Me.HOME_PRESET_05.TabIndex = 1067
        Me.HOME_PRESET_05.Text = "Preset #5"
        Me.HOME_PRESET_05.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PRESET_05, "Select Preset")
        Me.HOME_PRESET_05.UseVisualStyleBackColor = True
        '
        'HOME_PRESET_DEF
        '
        Me.HOME_PRESET_DEF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PRESET_DEF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PRESET_DEF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PRESET_DEF.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PRESET_DEF.ForeColor = System.Drawing.Color.Black
        Me.HOME_PRESET_DEF.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.HOME_PRESET_DEF.Location = New System.Drawing.Point(3, 3)
        Me.HOME_PRESET_DEF.Name = "HOME_PRESET_DEF"
        Me.HOME_PRESET_DEF.Size = New System.Drawing.Size(125, 40)
        Me.HOME_PRESET_DEF.TabIndex = 1062
        Me.HOME_PRESET_DEF.Text = "Default"
        Me.HOME_PRESET_DEF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PRESET_DEF, "Select Default Preset")
        Me.HOME_PRESET_DEF.UseVisualStyleBackColor = True
        '
        'HOME_PRESET_04
        '
        Me.HOME_PRESET_04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PRESET_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PRESET_04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PRESET_04.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PRESET_04.ForeColor = System.Drawing.Color.Black
        Me.HOME_PRESET_04.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.HOME_PRESET_04.Location = New System.Drawing.Point(3, 183)
        Me.HOME_PRESET_04.Name = "HOME_PRESET_04"
        Me.HOME_PRESET_04.Size = New System.Drawing.Size(125, 40)
        Me.HOME_PRESET_04.TabIndex = 1066
        Me.HOME_PRESET_04.Text = "Preset #4"
        Me.HOME_PRESET_04.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PRESET_04, "Select Preset")
        Me.HOME_PRESET_04.UseVisualStyleBackColor = True
        '
        'HOME_PRESET_03
        '
        Me.HOME_PRESET_03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PRESET_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PRESET_03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PRESET_03.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PRESET_03.ForeColor = System.Drawing.Color.Black
        Me.HOME_PRESET_03.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.HOME_PRESET_03.Location = New System.Drawing.Point(3, 138)
        Me.HOME_PRESET_03.Name = "HOME_PRESET_03"
        Me.HOME_PRESET_03.Size = New System.Drawing.Size(125, 40)
        Me.HOME_PRESET_03.TabIndex = 1065
        Me.HOME_PRESET_03.Text = "Preset #3"
        Me.HOME_PRESET_03.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PRESET_03, "Select Preset")
        Me.HOME_PRESET_03.UseVisualStyleBackColor = True
        '
        'HOME_PRESET_02
        '
        Me.HOME_PRESET_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PRESET_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PRESET_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PRESET_02.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PRESET_02.ForeColor = System.Drawing.Color.Black
        Me.HOME_PRESET_02.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.HOME_PRESET_02.Location = New System.Drawing.Point(3, 93)
        Me.HOME_PRESET_02.Name = "HOME_PRESET_02"
        Me.HOME_PRESET_02.Size = New System.Drawing.Size(125, 40)
        Me.HOME_PRESET_02.TabIndex = 1064
        Me.HOME_PRESET_02.Text = "Preset #2"
        Me.HOME_PRESET_02.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PRESET_02, "Select Preset")
        Me.HOME_PRESET_02.UseVisualStyleBackColor = True
        '
        'HOME_PRESET_01
        '
        Me.HOME_PRESET_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PRESET_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PRESET_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PRESET_01.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PRESET_01.ForeColor = System.Drawing.Color.Black
        Me.HOME_PRESET_01.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.HOME_PRESET_01.Location = New System.Drawing.Point(3, 48)
        Me.HOME_PRESET_01.Name = "HOME_PRESET_01"
        Me.HOME_PRESET_01.Size = New System.Drawing.Size(125, 40)
        Me.HOME_PRESET_01.TabIndex = 1063
        Me.HOME_PRESET_01.Text = "Preset #1"
        Me.HOME_PRESET_01.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PRESET_01, "Select Preset")
        Me.HOME_PRESET_01.UseVisualStyleBackColor = True
        '
        'HOME_PRESET_VR
        '
        Me.HOME_PRESET_VR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PRESET_VR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PRESET_VR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PRESET_VR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PRESET_VR.ForeColor = System.Drawing.Color.Black
        Me.HOME_PRESET_VR.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.HOME_PRESET_VR.Location = New System.Drawing.Point(3, 273)
        Me.HOME_PRESET_VR.Name = "HOME_PRESET_VR"
        Me.HOME_PRESET_VR.Size = New System.Drawing.Size(125, 40)
        Me.HOME_PRESET_VR.TabIndex = 1068
        Me.HOME_PRESET_VR.Text = "VR Headset"
        Me.HOME_PRESET_VR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PRESET_VR, "Select VR Preset")
        Me.HOME_PRESET_VR.UseVisualStyleBackColor = True
        '
        'HOME_PRESET_RENDERING_DATA
        '
        Me.HOME_PRESET_RENDERING_DATA.AutoSize = True
        Me.HOME_PRESET_RENDERING_DATA.BackColor = System.Drawing.Color.Transparent
        Me.HOME_PRESET_RENDERING_DATA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_PRESET_RENDERING_DATA.Location = New System.Drawing.Point(134, 0)
        Me.HOME_PRESET_RENDERING_DATA.Name = "HOME_PRESET_RENDERING_DATA"
        Me.HOME_PRESET_RENDERING_DATA.Size = New System.Drawing.Size(219, 195)
        Me.HOME_PRESET_RENDERING_DATA.TabIndex = 1569
        Me.HOME_PRESET_RENDERING_DATA.Text = resources.GetString("HOME_PRESET_RENDERING_DATA.Text")
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PRESET_RENDERING_DATA, "Preset rendering settings, Click to refresh")
        '
        'HOME_PRESET_SCENERY_DATA
        '
        Me.HOME_PRESET_SCENERY_DATA.AutoSize = True
        Me.HOME_PRESET_SCENERY_DATA.BackColor = System.Drawing.Color.Transparent
        Me.HOME_PRESET_SCENERY_DATA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_PRESET_SCENERY_DATA.Location = New System.Drawing.Point(134, 224)
        Me.HOME_PRESET_SCENERY_DATA.Name = "HOME_PRESET_SCENERY_DATA"
        Me.HOME_PRESET_SCENERY_DATA.Size = New System.Drawing.Size(225, 120)
        Me.HOME_PRESET_SCENERY_DATA.TabIndex = 1570
        Me.HOME_PRESET_SCENERY_DATA.Text = resources.GetString("HOME_PRESET_SCENERY_DATA.Text")
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PRESET_SCENERY_DATA, "Preset scenery settings, Click to refresh")
        '
        'HOME_PRESET_SHADER_DATA
        '
        Me.HOME_PRESET_SHADER_DATA.AutoSize = True
        Me.HOME_PRESET_SHADER_DATA.BackColor = System.Drawing.Color.Transparent
        Me.HOME_PRESET_SHADER_DATA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_PRESET_SHADER_DATA.Location = New System.Drawing.Point(412, 0)
        Me.HOME_PRESET_SHADER_DATA.Name = "HOME_PRESET_SHADER_DATA"
        Me.HOME_PRESET_SHADER_DATA.Size = New System.Drawing.Size(245, 120)
        Me.HOME_PRESET_SHADER_DATA.TabIndex = 1571
        Me.HOME_PRESET_SHADER_DATA.Text = resources.GetString("HOME_PRESET_SHADER_DATA.Text")
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PRESET_SHADER_DATA, "Preset shader settings, Click to refresh")
        '
        'HOME_PRESET_LIGHTING_DATA
        '
        Me.HOME_PRESET_LIGHTING_DATA.AutoSize = True
        Me.HOME_PRESET_LIGHTING_DATA.BackColor = System.Drawing.Color.Transparent
        Me.HOME_PRESET_LIGHTING_DATA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_PRESET_LIGHTING_DATA.Location = New System.Drawing.Point(412, 135)
        Me.HOME_PRESET_LIGHTING_DATA.Name = "HOME_PRESET_LIGHTING_DATA"
        Me.HOME_PRESET_LIGHTING_DATA.Size = New System.Drawing.Size(216, 75)
        Me.HOME_PRESET_LIGHTING_DATA.TabIndex = 1572
        Me.HOME_PRESET_LIGHTING_DATA.Text = "Profile Lighting and Shadow Settings:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _
    "   Object Shadows Quality: No Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    " & _
    " Secondary Shadows: No Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    " & _
    " Terrain Object Shadows: No Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _
    "   Cockpit Global Illumination: No Data"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PRESET_LIGHTING_DATA, "Preset lighting and shadow settings, Click to refresh")
        '
        'HOME_PRESET_VIRTUALREALITY_DATA
        '
        Me.HOME_PRESET_VIRTUALREALITY_DATA.AutoSize = True
        Me.HOME_PRESET_VIRTUALREALITY_DATA.BackColor = System.Drawing.Color.Transparent
        Me.HOME_PRESET_VIRTUALREALITY_DATA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_PRESET_VIRTUALREALITY_DATA.Location = New System.Drawing.Point(412, 224)
        Me.HOME_PRESET_VIRTUALREALITY_DATA.Name = "HOME_PRESET_VIRTUALREALITY_DATA"
        Me.HOME_PRESET_VIRTUALREALITY_DATA.Size = New System.Drawing.Size(246, 120)
        Me.HOME_PRESET_VIRTUALREALITY_DATA.TabIndex = 1573
        Me.HOME_PRESET_VIRTUALREALITY_DATA.Text = resources.GetString("HOME_PRESET_VIRTUALREALITY_DATA.Text")
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PRESET_VIRTUALREALITY_DATA, "Preset VR settings, Click to refresh")
        '
        'TAB_CONTROL_INFORMATION_LOGBOOK
        '
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.Controls.Add(Me.HOME_LOGBOOK_PILOT_PICTURE)
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.Controls.Add(Me.HOME_LOGBOOK_PILOT_DATA)
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.Controls.Add(Me.HOME_LOGBOOK_MISSION_DATA)
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.Controls.Add(Me.HOME_LOGBOOK_FLIGHT_DATA)
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.Font = Nothing
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.ImageIndex = 0
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.ImageKey = Nothing
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.IsDerivedStyle = True
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.Name = "TAB_CONTROL_INFORMATION_LOGBOOK"
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.Size = New System.Drawing.Size(682, 354)
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.TabIndex = 1
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.Text = "Logbook | Pilot Information"
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.ThemeName = "MetroLight"
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.ToolTipText = Nothing
        '
        'HOME_LOGBOOK_PILOT_PICTURE
        '
        Me.HOME_LOGBOOK_PILOT_PICTURE.Location = New System.Drawing.Point(6, 6)
        Me.HOME_LOGBOOK_PILOT_PICTURE.Name = "HOME_LOGBOOK_PILOT_PICTURE"
        Me.HOME_LOGBOOK_PILOT_PICTURE.Size = New System.Drawing.Size(128, 128)
        Me.HOME_LOGBOOK_PILOT_PICTURE.TabIndex = 1569
        Me.HOME_LOGBOOK_PILOT_PICTURE.TabStop = False
        '
        'HOME_LOGBOOK_PILOT_DATA
        '
        Me.HOME_LOGBOOK_PILOT_DATA.AutoSize = True
        Me.HOME_LOGBOOK_PILOT_DATA.BackColor = System.Drawing.Color.Transparent
        Me.HOME_LOGBOOK_PILOT_DATA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_LOGBOOK_PILOT_DATA.Location = New System.Drawing.Point(150, 6)
        Me.HOME_LOGBOOK_PILOT_DATA.Name = "HOME_LOGBOOK_PILOT_DATA"
        Me.HOME_LOGBOOK_PILOT_DATA.Size = New System.Drawing.Size(189, 105)
        Me.HOME_LOGBOOK_PILOT_DATA.TabIndex = 1566
        Me.HOME_LOGBOOK_PILOT_DATA.Text = "Logbook Pilot Profile Information" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Pilot Nation: No Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Pilot Name: " & _
    "No Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Pilot Callsign: No Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Pilot Rank: No " & _
    "Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Pilot Sqn.: No Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Pilot C" & _
    "ommission Date: No Data"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LOGBOOK_PILOT_DATA, "Logbook Pilot Information, Click to refresh")
        '
        'HOME_LOGBOOK_MISSION_DATA
        '
        Me.HOME_LOGBOOK_MISSION_DATA.AutoSize = True
        Me.HOME_LOGBOOK_MISSION_DATA.BackColor = System.Drawing.Color.Transparent
        Me.HOME_LOGBOOK_MISSION_DATA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_LOGBOOK_MISSION_DATA.Location = New System.Drawing.Point(150, 241)
        Me.HOME_LOGBOOK_MISSION_DATA.Name = "HOME_LOGBOOK_MISSION_DATA"
        Me.HOME_LOGBOOK_MISSION_DATA.Size = New System.Drawing.Size(250, 75)
        Me.HOME_LOGBOOK_MISSION_DATA.TabIndex = 1568
        Me.HOME_LOGBOOK_MISSION_DATA.Text = "Logbook Pilot Mission Statistics" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Air To Air Kills: No Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    A" & _
    "ir To Ground Kills: No Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Deaths: No Data / Kill : Death Ratio: No Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Friendl" & _
    "y Fire AA: No Data / AG: No Data"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LOGBOOK_MISSION_DATA, "Logbook Mission Information, Click to refresh")
        '
        'HOME_LOGBOOK_FLIGHT_DATA
        '
        Me.HOME_LOGBOOK_FLIGHT_DATA.AutoSize = True
        Me.HOME_LOGBOOK_FLIGHT_DATA.BackColor = System.Drawing.Color.Transparent
        Me.HOME_LOGBOOK_FLIGHT_DATA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_LOGBOOK_FLIGHT_DATA.Location = New System.Drawing.Point(150, 116)
        Me.HOME_LOGBOOK_FLIGHT_DATA.Name = "HOME_LOGBOOK_FLIGHT_DATA"
        Me.HOME_LOGBOOK_FLIGHT_DATA.Size = New System.Drawing.Size(223, 120)
        Me.HOME_LOGBOOK_FLIGHT_DATA.TabIndex = 1567
        Me.HOME_LOGBOOK_FLIGHT_DATA.Text = resources.GetString("HOME_LOGBOOK_FLIGHT_DATA.Text")
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LOGBOOK_FLIGHT_DATA, "Logbook Flight Information, Click to refresh")
        '
        'TAB_CONTROL_INFORMATION_MODULES
        '
        Me.TAB_CONTROL_INFORMATION_MODULES.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.MODULE_CHART_TYPE_HOME)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_DCS_TOTL)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_DCS_UNLC)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_DCS_JETS)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_DCS_UTIL)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_DCS_PROP)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_DCS_DISC)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_DCS_HELO)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_DCS_CMPN)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_FCS_JETS)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_DCS_TECH)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_DCS_TRRN)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_DCS_ASST)
        Me.TAB_CONTROL_INFORMATION_MODULES.Controls.Add(Me.HOME_MODULE_STATS)
        Me.TAB_CONTROL_INFORMATION_MODULES.Font = Nothing
        Me.TAB_CONTROL_INFORMATION_MODULES.ImageIndex = 0
        Me.TAB_CONTROL_INFORMATION_MODULES.ImageKey = Nothing
        Me.TAB_CONTROL_INFORMATION_MODULES.IsDerivedStyle = True
        Me.TAB_CONTROL_INFORMATION_MODULES.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_INFORMATION_MODULES.Name = "TAB_CONTROL_INFORMATION_MODULES"
        Me.TAB_CONTROL_INFORMATION_MODULES.Size = New System.Drawing.Size(682, 354)
        Me.TAB_CONTROL_INFORMATION_MODULES.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_INFORMATION_MODULES.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_INFORMATION_MODULES.TabIndex = 2
        Me.TAB_CONTROL_INFORMATION_MODULES.Text = "Installed Modules Summary"
        Me.TAB_CONTROL_INFORMATION_MODULES.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_INFORMATION_MODULES.ThemeName = "MetroLight"
        Me.TAB_CONTROL_INFORMATION_MODULES.ToolTipText = Nothing
        '
        'MODULE_CHART_TYPE_HOME
        '
        Me.MODULE_CHART_TYPE_HOME.BackColor = System.Drawing.Color.Transparent
        Me.MODULE_CHART_TYPE_HOME.BorderlineColor = System.Drawing.Color.DimGray
        ChartArea11.Name = "ChartArea1"
        Me.MODULE_CHART_TYPE_HOME.ChartAreas.Add(ChartArea11)
        Legend9.BackColor = System.Drawing.Color.LightGray
        Legend9.BackSecondaryColor = System.Drawing.Color.Transparent
        Legend9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend9.IsTextAutoFit = False
        Legend9.Name = "Legend_Modules"
        Legend9.Title = "Modules By Type"
        Legend9.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULE_CHART_TYPE_HOME.Legends.Add(Legend9)
        Me.MODULE_CHART_TYPE_HOME.Location = New System.Drawing.Point(264, 4)
        Me.MODULE_CHART_TYPE_HOME.Name = "MODULE_CHART_TYPE_HOME"
        Me.MODULE_CHART_TYPE_HOME.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Me.MODULE_CHART_TYPE_HOME.Size = New System.Drawing.Size(418, 316)
        Me.MODULE_CHART_TYPE_HOME.TabIndex = 1589
        Me.MODULE_CHART_TYPE_HOME.TabStop = False
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULE_CHART_TYPE_HOME, "Installed Modules By Type")
        '
        'HOME_DCS_TOTL
        '
        Me.HOME_DCS_TOTL.BackColor = System.Drawing.Color.Transparent
        Me.HOME_DCS_TOTL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_DCS_TOTL.Location = New System.Drawing.Point(6, 186)
        Me.HOME_DCS_TOTL.Name = "HOME_DCS_TOTL"
        Me.HOME_DCS_TOTL.Size = New System.Drawing.Size(28, 12)
        Me.HOME_DCS_TOTL.TabIndex = 1588
        Me.HOME_DCS_TOTL.Text = "0"
        Me.HOME_DCS_TOTL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_DCS_TOTL, "Installed Modules Information, Click to refresh")
        '
        'HOME_DCS_UNLC
        '
        Me.HOME_DCS_UNLC.BackColor = System.Drawing.Color.Transparent
        Me.HOME_DCS_UNLC.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_DCS_UNLC.Location = New System.Drawing.Point(14, 171)
        Me.HOME_DCS_UNLC.Name = "HOME_DCS_UNLC"
        Me.HOME_DCS_UNLC.Size = New System.Drawing.Size(20, 12)
        Me.HOME_DCS_UNLC.TabIndex = 1587
        Me.HOME_DCS_UNLC.Text = "0"
        Me.HOME_DCS_UNLC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_DCS_UNLC, "Installed Modules Information, Click to refresh")
        '
        'HOME_DCS_JETS
        '
        Me.HOME_DCS_JETS.BackColor = System.Drawing.Color.Transparent
        Me.HOME_DCS_JETS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_DCS_JETS.Location = New System.Drawing.Point(14, 21)
        Me.HOME_DCS_JETS.Name = "HOME_DCS_JETS"
        Me.HOME_DCS_JETS.Size = New System.Drawing.Size(20, 12)
        Me.HOME_DCS_JETS.TabIndex = 1577
        Me.HOME_DCS_JETS.Text = "0"
        Me.HOME_DCS_JETS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_DCS_JETS, "Installed Modules Information, Click to refresh")
        '
        'HOME_DCS_UTIL
        '
        Me.HOME_DCS_UTIL.BackColor = System.Drawing.Color.Transparent
        Me.HOME_DCS_UTIL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_DCS_UTIL.Location = New System.Drawing.Point(14, 156)
        Me.HOME_DCS_UTIL.Name = "HOME_DCS_UTIL"
        Me.HOME_DCS_UTIL.Size = New System.Drawing.Size(20, 12)
        Me.HOME_DCS_UTIL.TabIndex = 1586
        Me.HOME_DCS_UTIL.Text = "0"
        Me.HOME_DCS_UTIL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_DCS_UTIL, "Installed Modules Information, Click to refresh")
        '
        'HOME_DCS_PROP
        '
        Me.HOME_DCS_PROP.BackColor = System.Drawing.Color.Transparent
        Me.HOME_DCS_PROP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_DCS_PROP.Location = New System.Drawing.Point(14, 36)
        Me.HOME_DCS_PROP.Name = "HOME_DCS_PROP"
        Me.HOME_DCS_PROP.Size = New System.Drawing.Size(20, 12)
        Me.HOME_DCS_PROP.TabIndex = 1578
        Me.HOME_DCS_PROP.Text = "0"
        Me.HOME_DCS_PROP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_DCS_PROP, "Installed Modules Information, Click to refresh")
        '
        'HOME_DCS_DISC
        '
        Me.HOME_DCS_DISC.BackColor = System.Drawing.Color.Transparent
        Me.HOME_DCS_DISC.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_DCS_DISC.Location = New System.Drawing.Point(14, 141)
        Me.HOME_DCS_DISC.Name = "HOME_DCS_DISC"
        Me.HOME_DCS_DISC.Size = New System.Drawing.Size(20, 12)
        Me.HOME_DCS_DISC.TabIndex = 1585
        Me.HOME_DCS_DISC.Text = "0"
        Me.HOME_DCS_DISC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_DCS_DISC, "Installed Modules Information, Click to refresh")
        '
        'HOME_DCS_HELO
        '
        Me.HOME_DCS_HELO.BackColor = System.Drawing.Color.Transparent
        Me.HOME_DCS_HELO.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_DCS_HELO.Location = New System.Drawing.Point(14, 51)
        Me.HOME_DCS_HELO.Name = "HOME_DCS_HELO"
        Me.HOME_DCS_HELO.Size = New System.Drawing.Size(20, 12)
        Me.HOME_DCS_HELO.TabIndex = 1579
        Me.HOME_DCS_HELO.Text = "0"
        Me.HOME_DCS_HELO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_DCS_HELO, "Installed Modules Information, Click to refresh")
        '
        'HOME_DCS_CMPN
        '
        Me.HOME_DCS_CMPN.BackColor = System.Drawing.Color.Transparent
        Me.HOME_DCS_CMPN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_DCS_CMPN.Location = New System.Drawing.Point(14, 126)
        Me.HOME_DCS_CMPN.Name = "HOME_DCS_CMPN"
        Me.HOME_DCS_CMPN.Size = New System.Drawing.Size(20, 12)
        Me.HOME_DCS_CMPN.TabIndex = 1584
        Me.HOME_DCS_CMPN.Text = "0"
        Me.HOME_DCS_CMPN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_DCS_CMPN, "Installed Modules Information, Click to refresh")
        '
        'HOME_FCS_JETS
        '
        Me.HOME_FCS_JETS.BackColor = System.Drawing.Color.Transparent
        Me.HOME_FCS_JETS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_FCS_JETS.Location = New System.Drawing.Point(14, 66)
        Me.HOME_FCS_JETS.Name = "HOME_FCS_JETS"
        Me.HOME_FCS_JETS.Size = New System.Drawing.Size(20, 12)
        Me.HOME_FCS_JETS.TabIndex = 1580
        Me.HOME_FCS_JETS.Text = "0"
        Me.HOME_FCS_JETS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_FCS_JETS, "Installed Modules Information, Click to refresh")
        '
        'HOME_DCS_TECH
        '
        Me.HOME_DCS_TECH.BackColor = System.Drawing.Color.Transparent
        Me.HOME_DCS_TECH.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_DCS_TECH.Location = New System.Drawing.Point(14, 111)
        Me.HOME_DCS_TECH.Name = "HOME_DCS_TECH"
        Me.HOME_DCS_TECH.Size = New System.Drawing.Size(20, 12)
        Me.HOME_DCS_TECH.TabIndex = 1583
        Me.HOME_DCS_TECH.Text = "0"
        Me.HOME_DCS_TECH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_DCS_TECH, "Installed Modules Information, Click to refresh")
        '
        'HOME_DCS_TRRN
        '
        Me.HOME_DCS_TRRN.BackColor = System.Drawing.Color.Transparent
        Me.HOME_DCS_TRRN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_DCS_TRRN.Location = New System.Drawing.Point(14, 81)
        Me.HOME_DCS_TRRN.Name = "HOME_DCS_TRRN"
        Me.HOME_DCS_TRRN.Size = New System.Drawing.Size(20, 12)
        Me.HOME_DCS_TRRN.TabIndex = 1581
        Me.HOME_DCS_TRRN.Text = "0"
        Me.HOME_DCS_TRRN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_DCS_TRRN, "Installed Modules Information, Click to refresh")
        '
        'HOME_DCS_ASST
        '
        Me.HOME_DCS_ASST.BackColor = System.Drawing.Color.Transparent
        Me.HOME_DCS_ASST.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_DCS_ASST.Location = New System.Drawing.Point(14, 96)
        Me.HOME_DCS_ASST.Name = "HOME_DCS_ASST"
        Me.HOME_DCS_ASST.Size = New System.Drawing.Size(20, 12)
        Me.HOME_DCS_ASST.TabIndex = 1582
        Me.HOME_DCS_ASST.Text = "0"
        Me.HOME_DCS_ASST.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_DCS_ASST, "Installed Modules Information, Click to refresh")
        '
        'HOME_MODULE_STATS
        '
        Me.HOME_MODULE_STATS.AutoSize = True
        Me.HOME_MODULE_STATS.BackColor = System.Drawing.Color.Transparent
        Me.HOME_MODULE_STATS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_MODULE_STATS.Location = New System.Drawing.Point(3, 6)
        Me.HOME_MODULE_STATS.Name = "HOME_MODULE_STATS"
        Me.HOME_MODULE_STATS.Size = New System.Drawing.Size(218, 195)
        Me.HOME_MODULE_STATS.TabIndex = 1576
        Me.HOME_MODULE_STATS.Text = resources.GetString("HOME_MODULE_STATS.Text")
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_MODULE_STATS, "Installed Modules Information, Click to refresh")
        '
        'TAB_CONTROL_BUILDS
        '
        Me.TAB_CONTROL_BUILDS.AnimateEasingType = MetroSet_UI.Enums.EasingType.CubeOut
        Me.TAB_CONTROL_BUILDS.AnimateTime = 200
        Me.TAB_CONTROL_BUILDS.BackgroundColor = System.Drawing.Color.White
        Me.TAB_CONTROL_BUILDS.Controls.Add(Me.TAB_CONTROL_BUILDS_CLIENT)
        Me.TAB_CONTROL_BUILDS.Controls.Add(Me.TAB_CONTROL_BUILDS_SERVER)
        Me.TAB_CONTROL_BUILDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAB_CONTROL_BUILDS.IsDerivedStyle = True
        Me.TAB_CONTROL_BUILDS.ItemSize = New System.Drawing.Size(100, 38)
        Me.TAB_CONTROL_BUILDS.Location = New System.Drawing.Point(0, 0)
        Me.TAB_CONTROL_BUILDS.Name = "TAB_CONTROL_BUILDS"
        Me.TAB_CONTROL_BUILDS.SelectedIndex = 0
        Me.TAB_CONTROL_BUILDS.SelectedTextColor = System.Drawing.Color.White
        Me.TAB_CONTROL_BUILDS.Size = New System.Drawing.Size(510, 665)
        Me.TAB_CONTROL_BUILDS.SizeMode = System.Windows.Forms.TabSizeMode.[Fixed]
        Me.TAB_CONTROL_BUILDS.Speed = 100
        Me.TAB_CONTROL_BUILDS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_BUILDS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_BUILDS.TabIndex = 909
        Me.TAB_CONTROL_BUILDS.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
        Me.TAB_CONTROL_BUILDS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_BUILDS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_BUILDS.UnselectedTextColor = System.Drawing.Color.Gray
        Me.TAB_CONTROL_BUILDS.UseAnimation = False
        '
        'TAB_CONTROL_BUILDS_CLIENT
        '
        Me.TAB_CONTROL_BUILDS_CLIENT.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03_UPDATER)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04_UPDATER)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05_UPDATER)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06_UPDATER)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01_UPDATER)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02_UPDATER)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_BUILD_HIGHLIGHT_LEFT_CLIENT)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_SLOT2_BUTTON)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_SLOT3_BUTTON)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_SLOT4_BUTTON)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_SLOT5_BUTTON)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_SLOT6_BUTTON)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01)
        Me.TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.HOME_SLOT1_BUTTON)
        Me.TAB_CONTROL_BUILDS_CLIENT.Font = Nothing
        Me.TAB_CONTROL_BUILDS_CLIENT.ImageIndex = 0
        Me.TAB_CONTROL_BUILDS_CLIENT.ImageKey = Nothing
        Me.TAB_CONTROL_BUILDS_CLIENT.IsDerivedStyle = True
        Me.TAB_CONTROL_BUILDS_CLIENT.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_BUILDS_CLIENT.Name = "TAB_CONTROL_BUILDS_CLIENT"
        Me.TAB_CONTROL_BUILDS_CLIENT.Size = New System.Drawing.Size(502, 619)
        Me.TAB_CONTROL_BUILDS_CLIENT.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_BUILDS_CLIENT.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_BUILDS_CLIENT.TabIndex = 0
        Me.TAB_CONTROL_BUILDS_CLIENT.Text = "Client Builds"
        Me.TAB_CONTROL_BUILDS_CLIENT.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_BUILDS_CLIENT.ThemeName = "MetroLight"
        Me.TAB_CONTROL_BUILDS_CLIENT.ToolTipText = Nothing
        '
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT03_UPDATER
        '
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03_UPDATER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03_UPDATER.Location = New System.Drawing.Point(352, 231)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03_UPDATER.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT03_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03_UPDATER.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03_UPDATER.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03_UPDATER.TabIndex = 1597
        '
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER
        '
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER.Text = "UPDATER UPDATE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03_UPDATER.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT04_UPDATER
        '
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04_UPDATER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04_UPDATER.Location = New System.Drawing.Point(352, 333)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04_UPDATER.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT04_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04_UPDATER.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04_UPDATER.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04_UPDATER.TabIndex = 1597
        '
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER
        '
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER.Text = "UPDATER UPDATE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04_UPDATER.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT05_UPDATER
        '
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05_UPDATER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05_UPDATER.Location = New System.Drawing.Point(352, 435)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05_UPDATER.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT05_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05_UPDATER.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05_UPDATER.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05_UPDATER.TabIndex = 1599
        '
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER
        '
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER.Text = "UPDATER UPDATE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05_UPDATER.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT06_UPDATER
        '
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06_UPDATER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06_UPDATER.Location = New System.Drawing.Point(352, 537)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06_UPDATER.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT06_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06_UPDATER.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06_UPDATER.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06_UPDATER.TabIndex = 1598
        '
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER
        '
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER.Text = "UPDATER UPDATE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06_UPDATER.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT01_UPDATER
        '
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01_UPDATER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01_UPDATER.Location = New System.Drawing.Point(352, 27)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01_UPDATER.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT01_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01_UPDATER.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01_UPDATER.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01_UPDATER.TabIndex = 1597
        '
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER
        '
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER.Text = "UPDATER UPDATE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01_UPDATER.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT02_UPDATER
        '
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02_UPDATER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02_UPDATER.Location = New System.Drawing.Point(352, 129)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02_UPDATER.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT02_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02_UPDATER.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02_UPDATER.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02_UPDATER.TabIndex = 1596
        '
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER
        '
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
