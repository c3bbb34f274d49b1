Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart71()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.OPTIONS_EDITOR_RENDER_FILTERING_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_FILTERING_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_RENDER_FILTERING_HEADER.Location = New System.Drawing.Point(0, 352)
        Me.OPTIONS_EDITOR_RENDER_FILTERING_HEADER.Name = "OPTIONS_EDITOR_RENDER_FILTERING_HEADER"
        Me.OPTIONS_EDITOR_RENDER_FILTERING_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_RENDER_FILTERING_HEADER.TabIndex = 10017
        Me.OPTIONS_EDITOR_RENDER_FILTERING_HEADER.Text = "Texture and filtering settings"
        '
        'OPTIONS_EDITOR_RENDER_DISPLAYS_HEADER
        '
        Me.OPTIONS_EDITOR_RENDER_DISPLAYS_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_DISPLAYS_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_RENDER_DISPLAYS_HEADER.Location = New System.Drawing.Point(0, 0)
        Me.OPTIONS_EDITOR_RENDER_DISPLAYS_HEADER.Name = "OPTIONS_EDITOR_RENDER_DISPLAYS_HEADER"
        Me.OPTIONS_EDITOR_RENDER_DISPLAYS_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_RENDER_DISPLAYS_HEADER.TabIndex = 10016
        Me.OPTIONS_EDITOR_RENDER_DISPLAYS_HEADER.Text = "Rendering / display settings"
        '
        'OPTIONS_EDITOR_RENDER_LOD_VALUE
        '
        Me.OPTIONS_EDITOR_RENDER_LOD_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_LOD_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_LOD_VALUE.Location = New System.Drawing.Point(530, 195)
        Me.OPTIONS_EDITOR_RENDER_LOD_VALUE.Name = "OPTIONS_EDITOR_RENDER_LOD_VALUE"
        Me.OPTIONS_EDITOR_RENDER_LOD_VALUE.Size = New System.Drawing.Size(270, 22)
        Me.OPTIONS_EDITOR_RENDER_LOD_VALUE.TabIndex = 10004
        Me.OPTIONS_EDITOR_RENDER_LOD_VALUE.Text = "1.0x (DEFAULT)"
        '
        'OPTIONS_EDITOR_RENDER_GAMMA_VALUE
        '
        Me.OPTIONS_EDITOR_RENDER_GAMMA_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_GAMMA_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_GAMMA_VALUE.Location = New System.Drawing.Point(530, 220)
        Me.OPTIONS_EDITOR_RENDER_GAMMA_VALUE.Name = "OPTIONS_EDITOR_RENDER_GAMMA_VALUE"
        Me.OPTIONS_EDITOR_RENDER_GAMMA_VALUE.Size = New System.Drawing.Size(270, 22)
        Me.OPTIONS_EDITOR_RENDER_GAMMA_VALUE.TabIndex = 10005
        Me.OPTIONS_EDITOR_RENDER_GAMMA_VALUE.Text = "2.2 (DEFAULT)"
        '
        'OPTIONS_EDITOR_RENDER_FOV_VALUE
        '
        Me.OPTIONS_EDITOR_RENDER_FOV_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_FOV_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_FOV_VALUE.Location = New System.Drawing.Point(530, 245)
        Me.OPTIONS_EDITOR_RENDER_FOV_VALUE.Name = "OPTIONS_EDITOR_RENDER_FOV_VALUE"
        Me.OPTIONS_EDITOR_RENDER_FOV_VALUE.Size = New System.Drawing.Size(270, 22)
        Me.OPTIONS_EDITOR_RENDER_FOV_VALUE.TabIndex = 10006
        Me.OPTIONS_EDITOR_RENDER_FOV_VALUE.Text = "70° (DEFAULT)"
        '
        'OPTIONS_EDITOR_RENDER_GUI_VALUE
        '
        Me.OPTIONS_EDITOR_RENDER_GUI_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_GUI_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_GUI_VALUE.Location = New System.Drawing.Point(530, 270)
        Me.OPTIONS_EDITOR_RENDER_GUI_VALUE.Name = "OPTIONS_EDITOR_RENDER_GUI_VALUE"
        Me.OPTIONS_EDITOR_RENDER_GUI_VALUE.Size = New System.Drawing.Size(270, 22)
        Me.OPTIONS_EDITOR_RENDER_GUI_VALUE.TabIndex = 10007
        Me.OPTIONS_EDITOR_RENDER_GUI_VALUE.Text = "1.0x (DEFAULT)"
        '
        'OPTIONS_EDITOR_RENDER_MSG_VALUE
        '
        Me.OPTIONS_EDITOR_RENDER_MSG_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_MSG_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_MSG_VALUE.Location = New System.Drawing.Point(530, 295)
        Me.OPTIONS_EDITOR_RENDER_MSG_VALUE.Name = "OPTIONS_EDITOR_RENDER_MSG_VALUE"
        Me.OPTIONS_EDITOR_RENDER_MSG_VALUE.Size = New System.Drawing.Size(270, 22)
        Me.OPTIONS_EDITOR_RENDER_MSG_VALUE.TabIndex = 10008
        Me.OPTIONS_EDITOR_RENDER_MSG_VALUE.Text = "1.0x (DEFAULT)"
        '
        'OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT
        '
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Location = New System.Drawing.Point(370, 480)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Name = "OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT"
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Size = New System.Drawing.Size(417, 38)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.TabIndex = 10001
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Value"
        '
        'OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE
        '
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Location = New System.Drawing.Point(370, 524)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Name = "OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE"
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Size = New System.Drawing.Size(284, 22)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.TabIndex = 10003
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR
        '
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Location = New System.Drawing.Point(190, 173)
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Maximum = 300
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Minimum = 30
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Name = "OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR"
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Size = New System.Drawing.Size(335, 16)
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.TabIndex = 9916
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR, "Maximum FPS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Limits the FPS the Graphics Engine Renders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30 Hz Minimum," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "300" &
        " Hz Maximum," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Default Setting is 180 Hz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "* Recommend Setting it to your Disp" &
        "lays Refresh rate for best performance.")
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Value = 180
        Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR
        '
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Location = New System.Drawing.Point(190, 198)
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Maximum = 20
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Minimum = 1
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Name = "OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR"
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Size = New System.Drawing.Size(335, 16)
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.TabIndex = 9913
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR, resources.GetString("OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.ToolTip"))
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'PANELTEXTBOX_RENDER_HEIGHT
        '
        Me.PANELTEXTBOX_RENDER_HEIGHT.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX)
        Me.PANELTEXTBOX_RENDER_HEIGHT.Location = New System.Drawing.Point(190, 45)
        Me.PANELTEXTBOX_RENDER_HEIGHT.Name = "PANELTEXTBOX_RENDER_HEIGHT"
        Me.PANELTEXTBOX_RENDER_HEIGHT.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_RENDER_HEIGHT.Size = New System.Drawing.Size(80, 22)
        Me.PANELTEXTBOX_RENDER_HEIGHT.TabIndex = 9910
        '
        'OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX
        '
        Me.OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        Me.OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.MaxLength = 6
        Me.OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Name = "OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX"
        Me.OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Size = New System.Drawing.Size(78, 18)
        Me.OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.TabIndex = 4723
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX, "DCS Window height")
        '
        'PANELTEXTBOX_RENDER_WIDTH
        '
        Me.PANELTEXTBOX_RENDER_WIDTH.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX)
        Me.PANELTEXTBOX_RENDER_WIDTH.Location = New System.Drawing.Point(190, 20)
        Me.PANELTEXTBOX_RENDER_WIDTH.Name = "PANELTEXTBOX_RENDER_WIDTH"
        Me.PANELTEXTBOX_RENDER_WIDTH.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_RENDER_WIDTH.Size = New System.Drawing.Size(80, 22)
        Me.PANELTEXTBOX_RENDER_WIDTH.TabIndex = 9909
        '
        'OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX
        '
        Me.OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        Me.OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.MaxLength = 6
        Me.OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Name = "OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX"
        Me.OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Size = New System.Drawing.Size(78, 18)
        Me.OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.TabIndex = 4722
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX, "DCS Window width")
        '
        'PANELTEXTBOX_RENDER_ASPECTRATIO
        '
        Me.PANELTEXTBOX_RENDER_ASPECTRATIO.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX)
        Me.PANELTEXTBOX_RENDER_ASPECTRATIO.Location = New System.Drawing.Point(286, 45)
        Me.PANELTEXTBOX_RENDER_ASPECTRATIO.Name = "PANELTEXTBOX_RENDER_ASPECTRATIO"
        Me.PANELTEXTBOX_RENDER_ASPECTRATIO.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_RENDER_ASPECTRATIO.Size = New System.Drawing.Size(130, 22)
        Me.PANELTEXTBOX_RENDER_ASPECTRATIO.TabIndex = 9908
        '
        'OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX
        '
        Me.OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        Me.OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.MaxLength = 20
        Me.OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.Name = "OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX"
        Me.OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.Size = New System.Drawing.Size(128, 18)
        Me.OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.TabIndex = 4724
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX, "DCS Window aspect ratio")
        '
        'OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR
        '
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Location = New System.Drawing.Point(190, 298)
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Maximum = 5
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Minimum = 1
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Name = "OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR"
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Size = New System.Drawing.Size(335, 16)
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.TabIndex = 5089
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR, "Scales Messages Font")
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = 1
        Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON
        '
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.Location = New System.Drawing.Point(667, 71)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.Name = "OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON"
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.Size = New System.Drawing.Size(120, 22)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.TabIndex = 4775
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.Text = "2880P | QHD | 5K"
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON, "Sets Resolution to 2880P (5120x2880 - 16:9)")
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.UseVisualStyleBackColor = True
        '
        'OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON
        '
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.Location = New System.Drawing.Point(667, 46)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.Name = "OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON"
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.Size = New System.Drawing.Size(120, 22)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.TabIndex = 4774
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.Text = "2160P | UHD | 4K"
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON, "Sets Resolution to 2160P (3840x2160 - 16:9)")
        Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.UseVisualStyleBackColor = True
        '
        'OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON
        '
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.Location = New System.Drawing.Point(667, 21)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.Name = "OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON"
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.Size = New System.Drawing.Size(120, 22)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.TabIndex = 4773
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.Text = "1440P | QHD | 2K"
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON, "Sets Resolution to 1440P (2560x1440 - 16:9)")
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.UseVisualStyleBackColor = True
        '
        'OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON
        '
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.Location = New System.Drawing.Point(567, 71)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.Name = "OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON"
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.Size = New System.Drawing.Size(95, 22)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.TabIndex = 4772
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.Text = "1080P | FHD"
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON, "Sets Resolution to 1080P (1920x1080 - 16:9)")
        Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.UseVisualStyleBackColor = True
        '
        'OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON
        '
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.Location = New System.Drawing.Point(567, 46)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.Name = "OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON"
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.Size = New System.Drawing.Size(95, 22)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.TabIndex = 4771
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.Text = "900P | HD"
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON, "Sets Resolution to 900P (1600x900 - 16:9)")
        Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.UseVisualStyleBackColor = True
        '
        'OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON
        '
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.Location = New System.Drawing.Point(567, 21)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.Name = "OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON"
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.Size = New System.Drawing.Size(95, 22)
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.TabIndex = 4770
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.Text = "720P | HD"
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON, "Sets Resolution to 720P (1280x720 - 16:9)")
        Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.UseVisualStyleBackColor = True
        '
        'OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX
        '
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Items.AddRange(New Object() {"Quality", "Balanced", "Performance", "Ultra Performance"})
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Location = New System.Drawing.Point(190, 498)
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Name = "OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX"
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Size = New System.Drawing.Size(136, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.TabIndex = 4767
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX, "Set your DLSS Mode")
        Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Visible = False
        '
        'OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR
        '
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Location = New System.Drawing.Point(190, 526)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Maximum = 100
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Name = "OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR"
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Size = New System.Drawing.Size(175, 16)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.TabIndex = 4769
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR, "Image Sharpness (Avg to Med FPS Hit)(Increases Shader Load)")
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value = 20
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Visible = False
        '
        'OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR
        '
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Location = New System.Drawing.Point(190, 502)
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Maximum = 90
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Minimum = 50
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Name = "OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR"
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Size = New System.Drawing.Size(175, 16)
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.TabIndex = 4768
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR, "Resolution Scale (Med to Large FPS Hit)(Increases Render Load)")
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = 66
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Visible = False
        '
        'OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX
        '
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Items.AddRange(New Object() {"OFF", "NIS (Native)"})
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Location = New System.Drawing.Point(190, 473)
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Name = "OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX"
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Size = New System.Drawing.Size(100, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.TabIndex = 4766
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX, resources.GetString("OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.ToolTip"))
        '
        'OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX
        '
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.Items.AddRange(New Object() {"DISABLED", "2X", "4X", "8X", "16X"})
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.Location = New System.Drawing.Point(190, 448)
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.Name = "OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX"
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.Size = New System.Drawing.Size(100, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.TabIndex = 4765
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX, "Sets AF More (Avg FPS Hit)(Increases Filter Load)")
        '
        'OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX
        '
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Items.AddRange(New Object() {"DISABLED", "1.5X", "2.0X"})
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Location = New System.Drawing.Point(190, 423)
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Name = "OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX"
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Size = New System.Drawing.Size(100, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.TabIndex = 4764
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX, "Sets SSAA Mode (Large FPS Hit)(Increases Render Load and GPU Memory usage)")
        '
        'OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR
        '
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Location = New System.Drawing.Point(190, 273)
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Maximum = 5
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Minimum = 1
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Name = "OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR"
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Size = New System.Drawing.Size(335, 16)
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.TabIndex = 4752
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR, "Scales GUI")
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = 1
        Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR
        '
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Location = New System.Drawing.Point(190, 248)
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Maximum = 140
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Minimum = 30
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Name = "OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR"
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Size = New System.Drawing.Size(335, 16)
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.TabIndex = 4751
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR, "Sets External camera FoV")
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value = 70
        Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR
        '
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    End Sub
End Class
