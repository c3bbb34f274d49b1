Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart73()
        '
        'TAB_CONTROL_OPTIONS_SHADERS
        '
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_RAIN_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_HEAT_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_DOF_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_LENS_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_BLUR_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_CLRGRD_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_BLURAMT_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_SSLR_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_SSSH_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_OBJ_SH_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_TRN_SH_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_CPT_SH_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_2ND_SH_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_BLR_SH_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_SSAO_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Name = "TAB_CONTROL_OPTIONS_SHADERS"
        Me.TAB_CONTROL_OPTIONS_SHADERS.Size = New System.Drawing.Size(807, 585)
        Me.TAB_CONTROL_OPTIONS_SHADERS.TabIndex = 1
        Me.TAB_CONTROL_OPTIONS_SHADERS.Text = "Shaders / Lighting"
        '
        'OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH
        '
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.Location = New System.Drawing.Point(230, 467)
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.Name = "OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH"
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.TabIndex = 9998
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH, "Enables Volumetric lighting (Avg-High FPS Hit)(Increases Shader And Render Load)")
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL.Location = New System.Drawing.Point(6, 467)
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL.Name = "OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL.TabIndex = 9999
        Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL.Text = "Volumetric lighting"
        '
        'OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE
        '
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE.Location = New System.Drawing.Point(410, 442)
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE.Name = "OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE"
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE.Size = New System.Drawing.Size(60, 22)
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE.TabIndex = 9997
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR
        '
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Location = New System.Drawing.Point(230, 445)
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Maximum = 100
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Name = "OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR"
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Size = New System.Drawing.Size(175, 16)
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.TabIndex = 9995
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR, "Sets the canopy reflection amount (Avg to Large FPS Hit)(Increases Shader Load)")
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value = 0
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL.Location = New System.Drawing.Point(6, 442)
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL.Name = "OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL.TabIndex = 9996
        Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL.Text = "Canopy reflection amount"
        '
        'OPTIONS_EDITOR_SHADERS_POSTPROCESS_HEADER
        '
        Me.OPTIONS_EDITOR_SHADERS_POSTPROCESS_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_POSTPROCESS_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_SHADERS_POSTPROCESS_HEADER.Location = New System.Drawing.Point(0, 246)
        Me.OPTIONS_EDITOR_SHADERS_POSTPROCESS_HEADER.Name = "OPTIONS_EDITOR_SHADERS_POSTPROCESS_HEADER"
        Me.OPTIONS_EDITOR_SHADERS_POSTPROCESS_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_SHADERS_POSTPROCESS_HEADER.TabIndex = 9994
        Me.OPTIONS_EDITOR_SHADERS_POSTPROCESS_HEADER.Text = "Post process effect settings"
        '
        'OPTIONS_EDITOR_SHADERS_SCREENSPACE_HEADER
        '
        Me.OPTIONS_EDITOR_SHADERS_SCREENSPACE_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_SCREENSPACE_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_SHADERS_SCREENSPACE_HEADER.Location = New System.Drawing.Point(0, 148)
        Me.OPTIONS_EDITOR_SHADERS_SCREENSPACE_HEADER.Name = "OPTIONS_EDITOR_SHADERS_SCREENSPACE_HEADER"
        Me.OPTIONS_EDITOR_SHADERS_SCREENSPACE_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_SHADERS_SCREENSPACE_HEADER.TabIndex = 9993
        Me.OPTIONS_EDITOR_SHADERS_SCREENSPACE_HEADER.Text = "Screen space shader settings"
        '
        'OPTIONS_EDITOR_SHADERS_LIGHTING_HEADER
        '
        Me.OPTIONS_EDITOR_SHADERS_LIGHTING_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_LIGHTING_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_SHADERS_LIGHTING_HEADER.Location = New System.Drawing.Point(0, 0)
        Me.OPTIONS_EDITOR_SHADERS_LIGHTING_HEADER.Name = "OPTIONS_EDITOR_SHADERS_LIGHTING_HEADER"
        Me.OPTIONS_EDITOR_SHADERS_LIGHTING_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_SHADERS_LIGHTING_HEADER.TabIndex = 9992
        Me.OPTIONS_EDITOR_SHADERS_LIGHTING_HEADER.Text = "Lighting and shadow settings"
        '
        'OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE
        '
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE.Location = New System.Drawing.Point(410, 392)
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE.Name = "OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE"
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE.Size = New System.Drawing.Size(60, 22)
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE.TabIndex = 9983
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Location = New System.Drawing.Point(230, 219)
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Name = "OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH"
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.TabIndex = 5090
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH, "Enables Screen Space Shadows (Avg FPS Hit)(Increases Render Load)(Requires Shad" &
        "ows to Be Low, Med, or High)")
        Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX
        '
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.Items.AddRange(New Object() {"LUT_OFF", "LUT_tealOrange", "LUT_tealOrange2", "LUT_tealOrange3", "LUT_tealOrange4", "LUT_tealOrange5", "LUT_tealOrange6", "LUT_redTint", "LUT_blueTint", "LUT_sepia", "LUT_cinecolor", "LUT_cinecolor_2", "LUT_technicolor_1", "LUT_technicolor_2", "LUT_technicolor_3"})
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.Location = New System.Drawing.Point(230, 417)
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.Name = "OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX"
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.TabIndex = 5088
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX, "Sets the Color Look Up Table for Post Process Color filtering.")
        '
        'OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR
        '
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Location = New System.Drawing.Point(230, 395)
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Maximum = 30
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Minimum = 10
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Name = "OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR"
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Size = New System.Drawing.Size(175, 16)
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.TabIndex = 5082
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR, "Sets the Motion Blur Amount (Avg to Large FPS Hit)(Increases Shader Load)")
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX
        '
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Items.AddRange(New Object() {"DISABLED", "LOW", "HIGH", "ENABLED"})
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Location = New System.Drawing.Point(230, 367)
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Name = "OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX"
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.TabIndex = 4767
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX, "Sets Motion Blur / Quality (Avg to Large FPS Hit)(Increases Shader Load)")
        '
        'OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.Items.AddRange(New Object() {"DISABLED", "FLAT", "ENABLED"})
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.Location = New System.Drawing.Point(230, 46)
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.Name = "OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX"
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.TabIndex = 4766
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX, "Sets Terrain Shadows / Quality (Avg to Large FPS Hit)(Increases Render Load)")
        '
        'OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.Items.AddRange(New Object() {"DISABLED", "FLAT", "LOW", "MEDIUM", "HIGH", "ULTRA"})
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.Location = New System.Drawing.Point(230, 21)
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.Name = "OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX"
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.TabIndex = 4765
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX, "Sets Object Shadows / Quality (Avg to Large FPS Hit)(Increases Render Load)")
        '
        'OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.Items.AddRange(New Object() {"DISABLED", "BOKEH", "SIMPLE"})
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.Location = New System.Drawing.Point(230, 317)
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.Name = "OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX"
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.TabIndex = 4761
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX, "Sets Depth of Field / Quality (Small to Avg FPS Hit)(Increases Shader Load)")
        '
        'OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.Items.AddRange(New Object() {"DISABLED", "DIRT", "FLARE", "DIRT+FLARE"})
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.Location = New System.Drawing.Point(230, 342)
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.Name = "OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX"
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.TabIndex = 4760
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX, "Sets Lens Effects Mode (Small to Avg FPS Hit)(Increases Shader Load)")
        '
        'OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.Items.AddRange(New Object() {"DISABLED", "LOW", "HIGH"})
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.Location = New System.Drawing.Point(230, 292)
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.Name = "OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX"
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.TabIndex = 4759
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX, "Sets Heat Blur / Quality (Small to Avg FPS Hit)(Increases Shader Load)")
        '
        'OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH
        '
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Location = New System.Drawing.Point(230, 121)
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Name = "OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH"
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.TabIndex = 4755
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH, "Enables Flat Shadows Blur (Avg FPS Hit)(Increases Shader Load)")
        Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Location = New System.Drawing.Point(230, 71)
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Name = "OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH"
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.TabIndex = 4752
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH, "Enables Cockpit Global Illumination (Small FPS Hit)(Increases Render Load)")
        Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Location = New System.Drawing.Point(230, 96)
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Name = "OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH"
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.TabIndex = 4754
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH, "Enables Secondary Lighting / Shadows (Med to Large FPS Hit)(Increases Render Load" &
        ")")
        Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Location = New System.Drawing.Point(230, 267)
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Name = "OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH"
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.TabIndex = 4753
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH, "Enables Raindrops on Canopy(Avg FPS Hit)(Increases Shader Load)")
        Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
    End Sub

End Class
