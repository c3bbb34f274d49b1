Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart44()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        '
        'Chart_PRESET_HARDWARE_PROFILE
        '
        Chart_PRESET_HARDWARE_PROFILE.Location = New System.Drawing.Point(850, 114)
        Chart_PRESET_HARDWARE_PROFILE.Name = "Chart_PRESET_HARDWARE_PROFILE"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series1.CustomProperties = "AreaDrawingStyle=Polygon"
        Series1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.LabelBackColor = System.Drawing.Color.Transparent
        Series1.LabelBorderColor = System.Drawing.Color.Transparent
        Series1.Legend = "Legend1"
        Series1.Name = "Preset"
        Series1.SmartLabelStyle.AllowOutsidePlotArea = System.Windows.Forms.DataVisualization.Charting.LabelOutsidePlotAreaStyle.Yes
        Chart_PRESET_HARDWARE_PROFILE.Series.Add(Series1)
        Chart_PRESET_HARDWARE_PROFILE.Size = New System.Drawing.Size(365, 435)
        Chart_PRESET_HARDWARE_PROFILE.TabIndex = 5080
        Chart_PRESET_HARDWARE_PROFILE.TabStop = False
        ToolTip1.SetToolTip(Chart_PRESET_HARDWARE_PROFILE, "Hardware Demand Estimisation")
        '
        'MetroSetTabControl_OPTIONS_EDITOR
        '
        MetroSetTabControl_OPTIONS_EDITOR.AnimateEasingType = MetroSet_UI.Enums.EasingType.CubeOut
        MetroSetTabControl_OPTIONS_EDITOR.AnimateTime = 200
        MetroSetTabControl_OPTIONS_EDITOR.BackgroundColor = System.Drawing.Color.White
        MetroSetTabControl_OPTIONS_EDITOR.Controls.Add(TAB_CONTROL_OPTIONS_HOME)
        MetroSetTabControl_OPTIONS_EDITOR.Controls.Add(TAB_CONTROL_OPTIONS_RENDERING)
        MetroSetTabControl_OPTIONS_EDITOR.Controls.Add(TAB_CONTROL_OPTIONS_SHADERS)
        MetroSetTabControl_OPTIONS_EDITOR.Controls.Add(TAB_CONTROL_OPTIONS_TERRAIN)
        MetroSetTabControl_OPTIONS_EDITOR.Controls.Add(TAB_CONTROL_OPTIONS_VR)
        MetroSetTabControl_OPTIONS_EDITOR.Controls.Add(TAB_CONTROL_OPTIONS_VIEWS)
        MetroSetTabControl_OPTIONS_EDITOR.Controls.Add(TAB_CONTROL_OPTIONS_DIFFICULTY)
        MetroSetTabControl_OPTIONS_EDITOR.Controls.Add(TAB_CONTROL_OPTIONS_SOUND)
        MetroSetTabControl_OPTIONS_EDITOR.Controls.Add(TAB_CONTROL_OPTIONS_PLUGINS)
        MetroSetTabControl_OPTIONS_EDITOR.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetTabControl_OPTIONS_EDITOR.IsDerivedStyle = True
        MetroSetTabControl_OPTIONS_EDITOR.ItemSize = New System.Drawing.Size(100, 38)
        MetroSetTabControl_OPTIONS_EDITOR.Location = New System.Drawing.Point(15, 71)
        MetroSetTabControl_OPTIONS_EDITOR.Name = "MetroSetTabControl_OPTIONS_EDITOR"
        MetroSetTabControl_OPTIONS_EDITOR.SelectedIndex = 5
        MetroSetTabControl_OPTIONS_EDITOR.SelectedTextColor = System.Drawing.Color.White
        MetroSetTabControl_OPTIONS_EDITOR.Size = New System.Drawing.Size(815, 599)
        MetroSetTabControl_OPTIONS_EDITOR.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        MetroSetTabControl_OPTIONS_EDITOR.Speed = 100
        MetroSetTabControl_OPTIONS_EDITOR.Style = MetroSet_UI.Enums.Style.Light
        MetroSetTabControl_OPTIONS_EDITOR.StyleManager = StyleManager1
        MetroSetTabControl_OPTIONS_EDITOR.TabIndex = 5079
        MetroSetTabControl_OPTIONS_EDITOR.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
        MetroSetTabControl_OPTIONS_EDITOR.ThemeAuthor = "Narwin"
        MetroSetTabControl_OPTIONS_EDITOR.ThemeName = "MetroLight"
        MetroSetTabControl_OPTIONS_EDITOR.UnselectedTextColor = System.Drawing.Color.Gray
        MetroSetTabControl_OPTIONS_EDITOR.UseAnimation = False
        '
        'TAB_CONTROL_OPTIONS_HOME
        '
        TAB_CONTROL_OPTIONS_HOME.BaseColor = System.Drawing.Color.White
        TAB_CONTROL_OPTIONS_HOME.Controls.Add(MetroSetLabel_EDITOR_HOME_MESSAGE)
        TAB_CONTROL_OPTIONS_HOME.Font = Nothing
        TAB_CONTROL_OPTIONS_HOME.ImageIndex = 0
        TAB_CONTROL_OPTIONS_HOME.ImageKey = Nothing
        TAB_CONTROL_OPTIONS_HOME.IsDerivedStyle = True
        TAB_CONTROL_OPTIONS_HOME.Location = New System.Drawing.Point(4, 42)
        TAB_CONTROL_OPTIONS_HOME.Name = "TAB_CONTROL_OPTIONS_HOME"
        TAB_CONTROL_OPTIONS_HOME.Size = New System.Drawing.Size(807, 553)
        TAB_CONTROL_OPTIONS_HOME.Style = MetroSet_UI.Enums.Style.Light
        TAB_CONTROL_OPTIONS_HOME.StyleManager = StyleManager1
        TAB_CONTROL_OPTIONS_HOME.TabIndex = 8
        TAB_CONTROL_OPTIONS_HOME.Text = "Welcome"
        TAB_CONTROL_OPTIONS_HOME.ThemeAuthor = "Narwin"
        TAB_CONTROL_OPTIONS_HOME.ThemeName = "MetroLight"
        TAB_CONTROL_OPTIONS_HOME.ToolTipText = Nothing
        '
        'MetroSetLabel_EDITOR_HOME_MESSAGE
        '
        MetroSetLabel_EDITOR_HOME_MESSAGE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_EDITOR_HOME_MESSAGE.IsDerivedStyle = True
        MetroSetLabel_EDITOR_HOME_MESSAGE.Location = New System.Drawing.Point(0, 36)
        MetroSetLabel_EDITOR_HOME_MESSAGE.Name = "MetroSetLabel_EDITOR_HOME_MESSAGE"
        MetroSetLabel_EDITOR_HOME_MESSAGE.Size = New System.Drawing.Size(800, 360)
        MetroSetLabel_EDITOR_HOME_MESSAGE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_EDITOR_HOME_MESSAGE.StyleManager = StyleManager1
        MetroSetLabel_EDITOR_HOME_MESSAGE.TabIndex = 0
        MetroSetLabel_EDITOR_HOME_MESSAGE.Text = resources.GetString("MetroSetLabel_EDITOR_HOME_MESSAGE.Text")
        MetroSetLabel_EDITOR_HOME_MESSAGE.ThemeAuthor = "Narwin"
        MetroSetLabel_EDITOR_HOME_MESSAGE.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_OPTIONS_RENDERING
        '
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(PANELTEXTBOX_HEIGHT)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(PANELTEXTBOX_WIDTH)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(PANELTEXTBOX_ASPECTRATIO)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetTrackBar_USER_FONTSCALE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_SCALEFONT_VALUE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_FONTSCALE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_TEXTURE_RENDERING)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_RENDERING)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Button_SCREEN_2880P)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Button_SCREEN_2160P)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Button_SCREEN_1440P)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Button_SCREEN_1080P)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Button_SCREEN_900P)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Button_SCREEN_720P)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetComboBox_USER_NEW_AA_MODE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetComboBox_USER_DLSS_MODE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_UPSCALING_SHARPNESS_VALUE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetTrackBar_UPSCALING_SHARPNESS)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_UPSCALING_SCALE_VALUE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetTrackBar_USER_UPSCALING_SCALE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetComboBox_USER_UPSCALING)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_UPSAMPLE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetComboBox_USER_FSAF)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetComboBox_USER_SSAA)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetComboBox_USER_MSAA)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_SSAA)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_AF)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetTrackBar_USER_GUI)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_SCALEGUI)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetTrackBar_USER_EXTFOV)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetTrackBar_USER_GAMMA)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_GAMMA)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_EXTFOV)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_USER_GUI)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_USER_EXTFOV_VALUE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_USER_GAMMA_VALUE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetComboBox_USER_SCRFORMAT)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_SCRSHOT)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetComboBox_USER_TEXQ)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_TEXTURES)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetSwitch_USER_REFLECTIONS)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_REFLECTIONS)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetSwitch_USER_MIRRORS)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_MIRRORS)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetSwitch_USER_FULLSCR)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetSwitch_USER_VSYNC)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_VSYNC)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_FULLSCR)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetComboBox_USER_AVIONICS_RES)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_MFDRES)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetComboBox_USER_MONITOR)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_MONITORPROFILE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_HEIGHT)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_WIDTH)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_ASPECT)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_UPSCALING_SHARPNESS)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_UPSCALING_SCALE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_NEW_AA_MODE)
        TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(MetroSetLabel_PRESETEDITOR_MSAA)
        TAB_CONTROL_OPTIONS_RENDERING.Location = New System.Drawing.Point(4, 42)
        TAB_CONTROL_OPTIONS_RENDERING.Name = "TAB_CONTROL_OPTIONS_RENDERING"
        TAB_CONTROL_OPTIONS_RENDERING.Size = New System.Drawing.Size(807, 553)
        TAB_CONTROL_OPTIONS_RENDERING.TabIndex = 0
        TAB_CONTROL_OPTIONS_RENDERING.Text = "Rendering"
        '
        'PANELTEXTBOX_HEIGHT
        '
        PANELTEXTBOX_HEIGHT.Controls.Add(TextBox_USER_HEIGHT)
        PANELTEXTBOX_HEIGHT.Location = New System.Drawing.Point(190, 45)
        PANELTEXTBOX_HEIGHT.Name = "PANELTEXTBOX_HEIGHT"
        PANELTEXTBOX_HEIGHT.Padding = New System.Windows.Forms.Padding(1)
        PANELTEXTBOX_HEIGHT.Size = New System.Drawing.Size(80, 22)
        PANELTEXTBOX_HEIGHT.TabIndex = 9910
        '
        'TextBox_USER_HEIGHT
        '
        TextBox_USER_HEIGHT.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox_USER_HEIGHT.Dock = System.Windows.Forms.DockStyle.Fill
        TextBox_USER_HEIGHT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        TextBox_USER_HEIGHT.Location = New System.Drawing.Point(1, 1)
        TextBox_USER_HEIGHT.Multiline = True
        TextBox_USER_HEIGHT.Name = "TextBox_USER_HEIGHT"
        TextBox_USER_HEIGHT.Size = New System.Drawing.Size(78, 20)
        TextBox_USER_HEIGHT.TabIndex = 4723
        ToolTip1.SetToolTip(TextBox_USER_HEIGHT, "DCS Window height")
        '
        'PANELTEXTBOX_WIDTH
        '
        PANELTEXTBOX_WIDTH.Controls.Add(TextBox_USER_WIDTH)
        PANELTEXTBOX_WIDTH.Location = New System.Drawing.Point(190, 20)
        PANELTEXTBOX_WIDTH.Name = "PANELTEXTBOX_WIDTH"
        PANELTEXTBOX_WIDTH.Padding = New System.Windows.Forms.Padding(1)
        PANELTEXTBOX_WIDTH.Size = New System.Drawing.Size(80, 22)
        PANELTEXTBOX_WIDTH.TabIndex = 9909
        '
        'TextBox_USER_WIDTH
        '
        TextBox_USER_WIDTH.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox_USER_WIDTH.Dock = System.Windows.Forms.DockStyle.Fill
        TextBox_USER_WIDTH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        TextBox_USER_WIDTH.Location = New System.Drawing.Point(1, 1)
        TextBox_USER_WIDTH.Multiline = True
        TextBox_USER_WIDTH.Name = "TextBox_USER_WIDTH"
        TextBox_USER_WIDTH.Size = New System.Drawing.Size(78, 20)
        TextBox_USER_WIDTH.TabIndex = 4722
        ToolTip1.SetToolTip(TextBox_USER_WIDTH, "DCS Window width")
        '
        'PANELTEXTBOX_ASPECTRATIO
        '
        PANELTEXTBOX_ASPECTRATIO.Controls.Add(TextBox_USER_ASPECT)
        PANELTEXTBOX_ASPECTRATIO.Location = New System.Drawing.Point(286, 45)
        PANELTEXTBOX_ASPECTRATIO.Name = "PANELTEXTBOX_ASPECTRATIO"
        PANELTEXTBOX_ASPECTRATIO.Padding = New System.Windows.Forms.Padding(1)
        PANELTEXTBOX_ASPECTRATIO.Size = New System.Drawing.Size(130, 22)
        PANELTEXTBOX_ASPECTRATIO.TabIndex = 9908
        '
        'TextBox_USER_ASPECT
        '
        TextBox_USER_ASPECT.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox_USER_ASPECT.Dock = System.Windows.Forms.DockStyle.Fill
        TextBox_USER_ASPECT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        TextBox_USER_ASPECT.Location = New System.Drawing.Point(1, 1)
        TextBox_USER_ASPECT.Multiline = True
        TextBox_USER_ASPECT.Name = "TextBox_USER_ASPECT"
        TextBox_USER_ASPECT.Size = New System.Drawing.Size(128, 20)
        TextBox_USER_ASPECT.TabIndex = 4724
        ToolTip1.SetToolTip(TextBox_USER_ASPECT, "DCS Window aspect ratio")
        '
        'MetroSetTrackBar_USER_FONTSCALE
        '
        MetroSetTrackBar_USER_FONTSCALE.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetTrackBar_USER_FONTSCALE.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetTrackBar_USER_FONTSCALE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        MetroSetTrackBar_USER_FONTSCALE.DisabledBorderColor = System.Drawing.Color.Empty
        MetroSetTrackBar_USER_FONTSCALE.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        MetroSetTrackBar_USER_FONTSCALE.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetTrackBar_USER_FONTSCALE.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        MetroSetTrackBar_USER_FONTSCALE.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        MetroSetTrackBar_USER_FONTSCALE.IsDerivedStyle = True
        MetroSetTrackBar_USER_FONTSCALE.Location = New System.Drawing.Point(190, 297)
        MetroSetTrackBar_USER_FONTSCALE.Maximum = 5
        MetroSetTrackBar_USER_FONTSCALE.Minimum = 1
        MetroSetTrackBar_USER_FONTSCALE.Name = "MetroSetTrackBar_USER_FONTSCALE"
        MetroSetTrackBar_USER_FONTSCALE.Size = New System.Drawing.Size(166, 16)
        MetroSetTrackBar_USER_FONTSCALE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetTrackBar_USER_FONTSCALE.StyleManager = StyleManager1
        MetroSetTrackBar_USER_FONTSCALE.TabIndex = 5089
        MetroSetTrackBar_USER_FONTSCALE.ThemeAuthor = "Narwin"
        MetroSetTrackBar_USER_FONTSCALE.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetTrackBar_USER_FONTSCALE, "Scales Messages Font")
        MetroSetTrackBar_USER_FONTSCALE.Value = 1
        MetroSetTrackBar_USER_FONTSCALE.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_SCALEFONT_VALUE
        '
        MetroSetLabel_SCALEFONT_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SCALEFONT_VALUE.IsDerivedStyle = True
        MetroSetLabel_SCALEFONT_VALUE.Location = New System.Drawing.Point(362, 293)
        MetroSetLabel_SCALEFONT_VALUE.Name = "MetroSetLabel_SCALEFONT_VALUE"
        MetroSetLabel_SCALEFONT_VALUE.Size = New System.Drawing.Size(147, 20)
        MetroSetLabel_SCALEFONT_VALUE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SCALEFONT_VALUE.StyleManager = StyleManager1
        MetroSetLabel_SCALEFONT_VALUE.TabIndex = 5088
        MetroSetLabel_SCALEFONT_VALUE.Text = "Value"
        MetroSetLabel_SCALEFONT_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_SCALEFONT_VALUE.ThemeAuthor = "Narwin"
        MetroSetLabel_SCALEFONT_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_FONTSCALE
        '
        MetroSetLabel_FONTSCALE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_FONTSCALE.IsDerivedStyle = True
        MetroSetLabel_FONTSCALE.Location = New System.Drawing.Point(6, 295)
        MetroSetLabel_FONTSCALE.Name = "MetroSetLabel_FONTSCALE"
        MetroSetLabel_FONTSCALE.Size = New System.Drawing.Size(232, 20)
        MetroSetLabel_FONTSCALE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_FONTSCALE.StyleManager = StyleManager1
        MetroSetLabel_FONTSCALE.TabIndex = 5087
        MetroSetLabel_FONTSCALE.Text = "Messages Font Scale"
        MetroSetLabel_FONTSCALE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_FONTSCALE.ThemeAuthor = "Narwin"
        MetroSetLabel_FONTSCALE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_TEXTURE_RENDERING
        '
        MetroSetLabel_TEXTURE_RENDERING.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        MetroSetLabel_TEXTURE_RENDERING.IsDerivedStyle = True
        MetroSetLabel_TEXTURE_RENDERING.Location = New System.Drawing.Point(0, 352)
        MetroSetLabel_TEXTURE_RENDERING.Name = "MetroSetLabel_TEXTURE_RENDERING"
        MetroSetLabel_TEXTURE_RENDERING.Size = New System.Drawing.Size(239, 18)
        MetroSetLabel_TEXTURE_RENDERING.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_TEXTURE_RENDERING.StyleManager = StyleManager1
        MetroSetLabel_TEXTURE_RENDERING.TabIndex = 5086
        MetroSetLabel_TEXTURE_RENDERING.Text = "Graphics Texture Rendering"
        MetroSetLabel_TEXTURE_RENDERING.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_TEXTURE_RENDERING.ThemeAuthor = "Narwin"
        MetroSetLabel_TEXTURE_RENDERING.ThemeName = "MetroLight"
        '
        'MetroSetLabel_RENDERING
        '
        MetroSetLabel_RENDERING.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        MetroSetLabel_RENDERING.IsDerivedStyle = True
        MetroSetLabel_RENDERING.Location = New System.Drawing.Point(0, 0)
        MetroSetLabel_RENDERING.Name = "MetroSetLabel_RENDERING"
        MetroSetLabel_RENDERING.Size = New System.Drawing.Size(239, 18)
        MetroSetLabel_RENDERING.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_RENDERING.StyleManager = StyleManager1
        MetroSetLabel_RENDERING.TabIndex = 5085
        MetroSetLabel_RENDERING.Text = "Graphics Rendering / Displays"
        MetroSetLabel_RENDERING.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_RENDERING.ThemeAuthor = "Narwin"
        MetroSetLabel_RENDERING.ThemeName = "MetroLight"
        '
        'Button_SCREEN_2880P
        '
        Button_SCREEN_2880P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SCREEN_2880P.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SCREEN_2880P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SCREEN_2880P.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SCREEN_2880P.ForeColor = System.Drawing.Color.Black
        Button_SCREEN_2880P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SCREEN_2880P.Location = New System.Drawing.Point(667, 71)
        Button_SCREEN_2880P.Name = "Button_SCREEN_2880P"
        Button_SCREEN_2880P.Size = New System.Drawing.Size(120, 22)
        Button_SCREEN_2880P.TabIndex = 4775
        Button_SCREEN_2880P.Text = "2880P | QHD | 5K"
        Button_SCREEN_2880P.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SCREEN_2880P, "Sets Resolution to 2880P (5120x2880 - 16:9)")
        Button_SCREEN_2880P.UseCompatibleTextRendering = True
        Button_SCREEN_2880P.UseVisualStyleBackColor = True
        '
        'Button_SCREEN_2160P
        '
        Button_SCREEN_2160P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SCREEN_2160P.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SCREEN_2160P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SCREEN_2160P.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SCREEN_2160P.ForeColor = System.Drawing.Color.Black
        Button_SCREEN_2160P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SCREEN_2160P.Location = New System.Drawing.Point(667, 46)
        Button_SCREEN_2160P.Name = "Button_SCREEN_2160P"
        Button_SCREEN_2160P.Size = New System.Drawing.Size(120, 22)
        Button_SCREEN_2160P.TabIndex = 4774
        Button_SCREEN_2160P.Text = "2160P | UHD | 4K"
        Button_SCREEN_2160P.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SCREEN_2160P, "Sets Resolution to 2160P (3840x2160 - 16:9)")
        Button_SCREEN_2160P.UseCompatibleTextRendering = True
        Button_SCREEN_2160P.UseVisualStyleBackColor = True
        '
        'Button_SCREEN_1440P
        '
        Button_SCREEN_1440P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SCREEN_1440P.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SCREEN_1440P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SCREEN_1440P.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SCREEN_1440P.ForeColor = System.Drawing.Color.Black
        Button_SCREEN_1440P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SCREEN_1440P.Location = New System.Drawing.Point(667, 21)
        Button_SCREEN_1440P.Name = "Button_SCREEN_1440P"
        Button_SCREEN_1440P.Size = New System.Drawing.Size(120, 22)
        Button_SCREEN_1440P.TabIndex = 4773
        Button_SCREEN_1440P.Text = "1440P | QHD | 2K"
        Button_SCREEN_1440P.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SCREEN_1440P, "Sets Resolution to 1440P (2560x1440 - 16:9)")
        Button_SCREEN_1440P.UseCompatibleTextRendering = True
        Button_SCREEN_1440P.UseVisualStyleBackColor = True
        '
        'Button_SCREEN_1080P
        '
        Button_SCREEN_1080P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SCREEN_1080P.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SCREEN_1080P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SCREEN_1080P.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SCREEN_1080P.ForeColor = System.Drawing.Color.Black
        Button_SCREEN_1080P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SCREEN_1080P.Location = New System.Drawing.Point(567, 71)
        Button_SCREEN_1080P.Name = "Button_SCREEN_1080P"
        Button_SCREEN_1080P.Size = New System.Drawing.Size(95, 22)
        Button_SCREEN_1080P.TabIndex = 4772
        Button_SCREEN_1080P.Text = "1080P | FHD"
        Button_SCREEN_1080P.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SCREEN_1080P, "Sets Resolution to 1080P (1920x1080 - 16:9)")
        Button_SCREEN_1080P.UseCompatibleTextRendering = True
        Button_SCREEN_1080P.UseVisualStyleBackColor = True
        '
        'Button_SCREEN_900P
        '
        Button_SCREEN_900P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SCREEN_900P.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SCREEN_900P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SCREEN_900P.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SCREEN_900P.ForeColor = System.Drawing.Color.Black
        Button_SCREEN_900P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SCREEN_900P.Location = New System.Drawing.Point(567, 46)
        Button_SCREEN_900P.Name = "Button_SCREEN_900P"
        Button_SCREEN_900P.Size = New System.Drawing.Size(95, 22)
        Button_SCREEN_900P.TabIndex = 4771
        Button_SCREEN_900P.Text = "900P | HD"
        Button_SCREEN_900P.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SCREEN_900P, "Sets Resolution to 900P (1600x900 - 16:9)")
        Button_SCREEN_900P.UseCompatibleTextRendering = True
        Button_SCREEN_900P.UseVisualStyleBackColor = True
        '
        'Button_SCREEN_720P
        '
        Button_SCREEN_720P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SCREEN_720P.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SCREEN_720P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SCREEN_720P.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SCREEN_720P.ForeColor = System.Drawing.Color.Black
        Button_SCREEN_720P.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SCREEN_720P.Location = New System.Drawing.Point(567, 21)
        Button_SCREEN_720P.Name = "Button_SCREEN_720P"
        Button_SCREEN_720P.Size = New System.Drawing.Size(95, 22)
        Button_SCREEN_720P.TabIndex = 4770
        Button_SCREEN_720P.Text = "720P | HD"
        Button_SCREEN_720P.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SCREEN_720P, "Sets Resolution to 720P (1280x720 - 16:9)")
        Button_SCREEN_720P.UseCompatibleTextRendering = True
        Button_SCREEN_720P.UseVisualStyleBackColor = True
        '
        'MetroSetComboBox_USER_NEW_AA_MODE
        '
        MetroSetComboBox_USER_NEW_AA_MODE.AllowDrop = True
        MetroSetComboBox_USER_NEW_AA_MODE.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_USER_NEW_AA_MODE.BackColor = System.Drawing.Color.Transparent
        MetroSetComboBox_USER_NEW_AA_MODE.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        MetroSetComboBox_USER_NEW_AA_MODE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_USER_NEW_AA_MODE.CausesValidation = False
        MetroSetComboBox_USER_NEW_AA_MODE.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetComboBox_USER_NEW_AA_MODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        MetroSetComboBox_USER_NEW_AA_MODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetComboBox_USER_NEW_AA_MODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        MetroSetComboBox_USER_NEW_AA_MODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        MetroSetComboBox_USER_NEW_AA_MODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        MetroSetComboBox_USER_NEW_AA_MODE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MetroSetComboBox_USER_NEW_AA_MODE.FormattingEnabled = True
        MetroSetComboBox_USER_NEW_AA_MODE.IsDerivedStyle = True
        MetroSetComboBox_USER_NEW_AA_MODE.ItemHeight = 16
        MetroSetComboBox_USER_NEW_AA_MODE.Items.AddRange(New Object() {"OFF", "Multi-Sample Anti-Aliasing 2.0x", "Multi-Sample Anti-Aliasing 4.0x", "Temporal Anti-Aliasing", "Deep Learning Anti-Aliasting (RTX)"})
        MetroSetComboBox_USER_NEW_AA_MODE.Location = New System.Drawing.Point(190, 398)
        MetroSetComboBox_USER_NEW_AA_MODE.Name = "MetroSetComboBox_USER_NEW_AA_MODE"
        MetroSetComboBox_USER_NEW_AA_MODE.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetComboBox_USER_NEW_AA_MODE.SelectedItemForeColor = System.Drawing.Color.White
        MetroSetComboBox_USER_NEW_AA_MODE.Size = New System.Drawing.Size(243, 22)
        MetroSetComboBox_USER_NEW_AA_MODE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_USER_NEW_AA_MODE.StyleManager = StyleManager1
        MetroSetComboBox_USER_NEW_AA_MODE.TabIndex = 4762
        MetroSetComboBox_USER_NEW_AA_MODE.ThemeAuthor = "Narwin"
        MetroSetComboBox_USER_NEW_AA_MODE.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_USER_NEW_AA_MODE, "Sets MSAA Mode (Large FPS Hit)(Increases Render Load and GPU Memory usage)")
        '
        'MetroSetComboBox_USER_DLSS_MODE
        '
        MetroSetComboBox_USER_DLSS_MODE.AllowDrop = True
        MetroSetComboBox_USER_DLSS_MODE.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_USER_DLSS_MODE.BackColor = System.Drawing.Color.Transparent
        MetroSetComboBox_USER_DLSS_MODE.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        MetroSetComboBox_USER_DLSS_MODE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_USER_DLSS_MODE.CausesValidation = False
        MetroSetComboBox_USER_DLSS_MODE.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetComboBox_USER_DLSS_MODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        MetroSetComboBox_USER_DLSS_MODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetComboBox_USER_DLSS_MODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        MetroSetComboBox_USER_DLSS_MODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        MetroSetComboBox_USER_DLSS_MODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        MetroSetComboBox_USER_DLSS_MODE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MetroSetComboBox_USER_DLSS_MODE.FormattingEnabled = True
        MetroSetComboBox_USER_DLSS_MODE.IsDerivedStyle = True
        MetroSetComboBox_USER_DLSS_MODE.ItemHeight = 16
        MetroSetComboBox_USER_DLSS_MODE.Items.AddRange(New Object() {"DLAA", "Quality", "Balanced", "Performance", "Ultra Performance"})
        MetroSetComboBox_USER_DLSS_MODE.Location = New System.Drawing.Point(295, 473)
        MetroSetComboBox_USER_DLSS_MODE.Name = "MetroSetComboBox_USER_DLSS_MODE"
        MetroSetComboBox_USER_DLSS_MODE.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetComboBox_USER_DLSS_MODE.SelectedItemForeColor = System.Drawing.Color.White
        MetroSetComboBox_USER_DLSS_MODE.Size = New System.Drawing.Size(136, 22)
        MetroSetComboBox_USER_DLSS_MODE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_USER_DLSS_MODE.StyleManager = StyleManager1
        MetroSetComboBox_USER_DLSS_MODE.TabIndex = 4767
        MetroSetComboBox_USER_DLSS_MODE.ThemeAuthor = "Narwin"
        MetroSetComboBox_USER_DLSS_MODE.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_USER_DLSS_MODE, "Set your DLSS Mode")
        MetroSetComboBox_USER_DLSS_MODE.Visible = False
        '
        'MetroSetLabel_UPSCALING_SHARPNESS_VALUE
        '
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.IsDerivedStyle = True
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Location = New System.Drawing.Point(344, 526)
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Name = "MetroSetLabel_UPSCALING_SHARPNESS_VALUE"
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Size = New System.Drawing.Size(146, 20)
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.StyleManager = StyleManager1
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.TabIndex = 4759
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Text = "Value"
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.ThemeAuthor = "Narwin"
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.ThemeName = "MetroLight"
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Visible = False
        '
        'MetroSetTrackBar_UPSCALING_SHARPNESS
        '
        MetroSetTrackBar_UPSCALING_SHARPNESS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetTrackBar_UPSCALING_SHARPNESS.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetTrackBar_UPSCALING_SHARPNESS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        MetroSetTrackBar_UPSCALING_SHARPNESS.DisabledBorderColor = System.Drawing.Color.Empty
        MetroSetTrackBar_UPSCALING_SHARPNESS.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        MetroSetTrackBar_UPSCALING_SHARPNESS.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetTrackBar_UPSCALING_SHARPNESS.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        MetroSetTrackBar_UPSCALING_SHARPNESS.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        MetroSetTrackBar_UPSCALING_SHARPNESS.IsDerivedStyle = True
        MetroSetTrackBar_UPSCALING_SHARPNESS.Location = New System.Drawing.Point(190, 528)
        MetroSetTrackBar_UPSCALING_SHARPNESS.Maximum = 100
        MetroSetTrackBar_UPSCALING_SHARPNESS.Minimum = 0
        MetroSetTrackBar_UPSCALING_SHARPNESS.Name = "MetroSetTrackBar_UPSCALING_SHARPNESS"
        MetroSetTrackBar_UPSCALING_SHARPNESS.Size = New System.Drawing.Size(145, 16)
        MetroSetTrackBar_UPSCALING_SHARPNESS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetTrackBar_UPSCALING_SHARPNESS.StyleManager = StyleManager1
        MetroSetTrackBar_UPSCALING_SHARPNESS.TabIndex = 4769
        MetroSetTrackBar_UPSCALING_SHARPNESS.ThemeAuthor = "Narwin"
        MetroSetTrackBar_UPSCALING_SHARPNESS.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetTrackBar_UPSCALING_SHARPNESS, "Image Sharpness (Avg to Med FPS Hit)(Increases Shader Load)")
        MetroSetTrackBar_UPSCALING_SHARPNESS.Value = 20
        MetroSetTrackBar_UPSCALING_SHARPNESS.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetTrackBar_UPSCALING_SHARPNESS.Visible = False
        '
        'MetroSetLabel_UPSCALING_SCALE_VALUE
        '
        MetroSetLabel_UPSCALING_SCALE_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_UPSCALING_SCALE_VALUE.IsDerivedStyle = True
        MetroSetLabel_UPSCALING_SCALE_VALUE.Location = New System.Drawing.Point(344, 501)
        MetroSetLabel_UPSCALING_SCALE_VALUE.Name = "MetroSetLabel_UPSCALING_SCALE_VALUE"
        MetroSetLabel_UPSCALING_SCALE_VALUE.Size = New System.Drawing.Size(146, 20)
        MetroSetLabel_UPSCALING_SCALE_VALUE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_UPSCALING_SCALE_VALUE.StyleManager = StyleManager1
        MetroSetLabel_UPSCALING_SCALE_VALUE.TabIndex = 4757
        MetroSetLabel_UPSCALING_SCALE_VALUE.Text = "Value"
        MetroSetLabel_UPSCALING_SCALE_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_UPSCALING_SCALE_VALUE.ThemeAuthor = "Narwin"
        MetroSetLabel_UPSCALING_SCALE_VALUE.ThemeName = "MetroLight"
        MetroSetLabel_UPSCALING_SCALE_VALUE.Visible = False
        '
        'MetroSetTrackBar_USER_UPSCALING_SCALE
        '
        MetroSetTrackBar_USER_UPSCALING_SCALE.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetTrackBar_USER_UPSCALING_SCALE.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetTrackBar_USER_UPSCALING_SCALE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        MetroSetTrackBar_USER_UPSCALING_SCALE.DisabledBorderColor = System.Drawing.Color.Empty
        MetroSetTrackBar_USER_UPSCALING_SCALE.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        MetroSetTrackBar_USER_UPSCALING_SCALE.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetTrackBar_USER_UPSCALING_SCALE.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        MetroSetTrackBar_USER_UPSCALING_SCALE.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        MetroSetTrackBar_USER_UPSCALING_SCALE.IsDerivedStyle = True
        MetroSetTrackBar_USER_UPSCALING_SCALE.Location = New System.Drawing.Point(190, 503)
        MetroSetTrackBar_USER_UPSCALING_SCALE.Maximum = 100
        MetroSetTrackBar_USER_UPSCALING_SCALE.Minimum = 50
        MetroSetTrackBar_USER_UPSCALING_SCALE.Name = "MetroSetTrackBar_USER_UPSCALING_SCALE"
        MetroSetTrackBar_USER_UPSCALING_SCALE.Size = New System.Drawing.Size(145, 16)
        MetroSetTrackBar_USER_UPSCALING_SCALE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetTrackBar_USER_UPSCALING_SCALE.StyleManager = StyleManager1
        MetroSetTrackBar_USER_UPSCALING_SCALE.TabIndex = 4768
        MetroSetTrackBar_USER_UPSCALING_SCALE.ThemeAuthor = "Narwin"
        MetroSetTrackBar_USER_UPSCALING_SCALE.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetTrackBar_USER_UPSCALING_SCALE, "Resolution Scale (Med to Large FPS Hit)(Increases Render Load)")
        MetroSetTrackBar_USER_UPSCALING_SCALE.Value = 66
        MetroSetTrackBar_USER_UPSCALING_SCALE.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetTrackBar_USER_UPSCALING_SCALE.Visible = False
        '
        'MetroSetComboBox_USER_UPSCALING
        '
        MetroSetComboBox_USER_UPSCALING.AllowDrop = True
        MetroSetComboBox_USER_UPSCALING.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_USER_UPSCALING.BackColor = System.Drawing.Color.Transparent
        MetroSetComboBox_USER_UPSCALING.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        MetroSetComboBox_USER_UPSCALING.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_USER_UPSCALING.CausesValidation = False
        MetroSetComboBox_USER_UPSCALING.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetComboBox_USER_UPSCALING.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        MetroSetComboBox_USER_UPSCALING.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetComboBox_USER_UPSCALING.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        MetroSetComboBox_USER_UPSCALING.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        MetroSetComboBox_USER_UPSCALING.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        MetroSetComboBox_USER_UPSCALING.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MetroSetComboBox_USER_UPSCALING.FormattingEnabled = True
        MetroSetComboBox_USER_UPSCALING.IsDerivedStyle = True
        MetroSetComboBox_USER_UPSCALING.ItemHeight = 16
        MetroSetComboBox_USER_UPSCALING.Items.AddRange(New Object() {"OFF", "NIS (Native)"})
        MetroSetComboBox_USER_UPSCALING.Location = New System.Drawing.Point(190, 473)
        MetroSetComboBox_USER_UPSCALING.Name = "MetroSetComboBox_USER_UPSCALING"
        MetroSetComboBox_USER_UPSCALING.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetComboBox_USER_UPSCALING.SelectedItemForeColor = System.Drawing.Color.White
        MetroSetComboBox_USER_UPSCALING.Size = New System.Drawing.Size(100, 22)
        MetroSetComboBox_USER_UPSCALING.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_USER_UPSCALING.StyleManager = StyleManager1
        MetroSetComboBox_USER_UPSCALING.TabIndex = 4766
        MetroSetComboBox_USER_UPSCALING.ThemeAuthor = "Narwin"
        MetroSetComboBox_USER_UPSCALING.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_USER_UPSCALING, resources.GetString("MetroSetComboBox_USER_UPSCALING.ToolTip"))
        '
        'MetroSetLabel_PRESETEDITOR_UPSAMPLE
        '
        MetroSetLabel_PRESETEDITOR_UPSAMPLE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PRESETEDITOR_UPSAMPLE.IsDerivedStyle = True
        MetroSetLabel_PRESETEDITOR_UPSAMPLE.Location = New System.Drawing.Point(6, 474)
        MetroSetLabel_PRESETEDITOR_UPSAMPLE.Name = "MetroSetLabel_PRESETEDITOR_UPSAMPLE"
        MetroSetLabel_PRESETEDITOR_UPSAMPLE.Size = New System.Drawing.Size(232, 20)
        MetroSetLabel_PRESETEDITOR_UPSAMPLE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PRESETEDITOR_UPSAMPLE.StyleManager = StyleManager1
        MetroSetLabel_PRESETEDITOR_UPSAMPLE.TabIndex = 4756
        MetroSetLabel_PRESETEDITOR_UPSAMPLE.Text = "Upscaling Mode"
        MetroSetLabel_PRESETEDITOR_UPSAMPLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_PRESETEDITOR_UPSAMPLE.ThemeAuthor = "Narwin"
        MetroSetLabel_PRESETEDITOR_UPSAMPLE.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_FSAF
        '
        MetroSetComboBox_USER_FSAF.AllowDrop = True
        MetroSetComboBox_USER_FSAF.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_USER_FSAF.BackColor = System.Drawing.Color.Transparent
        MetroSetComboBox_USER_FSAF.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        MetroSetComboBox_USER_FSAF.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_USER_FSAF.CausesValidation = False
        MetroSetComboBox_USER_FSAF.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetComboBox_USER_FSAF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        MetroSetComboBox_USER_FSAF.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetComboBox_USER_FSAF.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        MetroSetComboBox_USER_FSAF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        MetroSetComboBox_USER_FSAF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        MetroSetComboBox_USER_FSAF.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MetroSetComboBox_USER_FSAF.FormattingEnabled = True
        MetroSetComboBox_USER_FSAF.IsDerivedStyle = True
        MetroSetComboBox_USER_FSAF.ItemHeight = 16
        MetroSetComboBox_USER_FSAF.Items.AddRange(New Object() {"DISABLED", "2X", "4X", "8X", "16X"})
        MetroSetComboBox_USER_FSAF.Location = New System.Drawing.Point(190, 448)
        MetroSetComboBox_USER_FSAF.Name = "MetroSetComboBox_USER_FSAF"
        MetroSetComboBox_USER_FSAF.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetComboBox_USER_FSAF.SelectedItemForeColor = System.Drawing.Color.White
        MetroSetComboBox_USER_FSAF.Size = New System.Drawing.Size(100, 22)
        MetroSetComboBox_USER_FSAF.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_USER_FSAF.StyleManager = StyleManager1
        MetroSetComboBox_USER_FSAF.TabIndex = 4765
        MetroSetComboBox_USER_FSAF.ThemeAuthor = "Narwin"
        MetroSetComboBox_USER_FSAF.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_USER_FSAF, "Sets AF More (Avg FPS Hit)(Increases Filter Load)")
        '
        'MetroSetComboBox_USER_SSAA
        '
        MetroSetComboBox_USER_SSAA.AllowDrop = True
        MetroSetComboBox_USER_SSAA.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_USER_SSAA.BackColor = System.Drawing.Color.Transparent
        MetroSetComboBox_USER_SSAA.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        MetroSetComboBox_USER_SSAA.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_USER_SSAA.CausesValidation = False
        MetroSetComboBox_USER_SSAA.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetComboBox_USER_SSAA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        MetroSetComboBox_USER_SSAA.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetComboBox_USER_SSAA.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        MetroSetComboBox_USER_SSAA.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        MetroSetComboBox_USER_SSAA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        MetroSetComboBox_USER_SSAA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MetroSetComboBox_USER_SSAA.FormattingEnabled = True
        MetroSetComboBox_USER_SSAA.IsDerivedStyle = True
        MetroSetComboBox_USER_SSAA.ItemHeight = 16
        MetroSetComboBox_USER_SSAA.Items.AddRange(New Object() {"DISABLED", "1.5X", "2.0X"})
        MetroSetComboBox_USER_SSAA.Location = New System.Drawing.Point(190, 423)
        MetroSetComboBox_USER_SSAA.Name = "MetroSetComboBox_USER_SSAA"
        MetroSetComboBox_USER_SSAA.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetComboBox_USER_SSAA.SelectedItemForeColor = System.Drawing.Color.White
        MetroSetComboBox_USER_SSAA.Size = New System.Drawing.Size(100, 22)
        MetroSetComboBox_USER_SSAA.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_USER_SSAA.StyleManager = StyleManager1
        MetroSetComboBox_USER_SSAA.TabIndex = 4764
        MetroSetComboBox_USER_SSAA.ThemeAuthor = "Narwin"
        MetroSetComboBox_USER_SSAA.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_USER_SSAA, "Sets SSAA Mode (Large FPS Hit)(Increases Render Load and GPU Memory usage)")
        '
        'MetroSetComboBox_USER_MSAA
        '
        MetroSetComboBox_USER_MSAA.AllowDrop = True
        MetroSetComboBox_USER_MSAA.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_USER_MSAA.BackColor = System.Drawing.Color.Transparent
        MetroSetComboBox_USER_MSAA.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        MetroSetComboBox_USER_MSAA.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_USER_MSAA.CausesValidation = False
        MetroSetComboBox_USER_MSAA.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetComboBox_USER_MSAA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        MetroSetComboBox_USER_MSAA.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetComboBox_USER_MSAA.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        MetroSetComboBox_USER_MSAA.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        MetroSetComboBox_USER_MSAA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        MetroSetComboBox_USER_MSAA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MetroSetComboBox_USER_MSAA.FormattingEnabled = True
        MetroSetComboBox_USER_MSAA.IsDerivedStyle = True
        MetroSetComboBox_USER_MSAA.ItemHeight = 16
        MetroSetComboBox_USER_MSAA.Items.AddRange(New Object() {"DISABLED", "2X", "4X"})
        MetroSetComboBox_USER_MSAA.Location = New System.Drawing.Point(190, 398)
        MetroSetComboBox_USER_MSAA.Name = "MetroSetComboBox_USER_MSAA"
        MetroSetComboBox_USER_MSAA.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetComboBox_USER_MSAA.SelectedItemForeColor = System.Drawing.Color.White
        MetroSetComboBox_USER_MSAA.Size = New System.Drawing.Size(100, 22)
        MetroSetComboBox_USER_MSAA.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_USER_MSAA.StyleManager = StyleManager1
        MetroSetComboBox_USER_MSAA.TabIndex = 4763
        MetroSetComboBox_USER_MSAA.ThemeAuthor = "Narwin"
        MetroSetComboBox_USER_MSAA.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_USER_MSAA, "Sets MSAA Mode (Large FPS Hit)(Increases Render Load and GPU Memory usage)")
        '
        'MetroSetLabel_PRESETEDITOR_SSAA
        '
        MetroSetLabel_PRESETEDITOR_SSAA.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PRESETEDITOR_SSAA.IsDerivedStyle = True
        MetroSetLabel_PRESETEDITOR_SSAA.Location = New System.Drawing.Point(6, 424)
        MetroSetLabel_PRESETEDITOR_SSAA.Name = "MetroSetLabel_PRESETEDITOR_SSAA"
    End Sub
End Class
