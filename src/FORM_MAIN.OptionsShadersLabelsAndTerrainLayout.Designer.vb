Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart74()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        '
        'OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Location = New System.Drawing.Point(230, 194)
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Name = "OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH"
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.TabIndex = 4751
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH, "Enables Screen Space Local Reflections (Avg FPS Hit)(Increases Render Load)")
        Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Location = New System.Drawing.Point(230, 169)
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Name = "OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH"
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.TabIndex = 4750
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH, "Enables Screen Space Ambient Occlusion (Avg FPS Hit)(Increased Render Load)")
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX
        '
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.Items.AddRange(New Object() {"DISABLED", "LOW", "HIGH"})
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.Location = New System.Drawing.Point(230, 267)
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.Name = "OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX"
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.TabIndex = 5091
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX, "Sets Heat Blur / Quality (Small to Avg FPS Hit)(Increases Shader Load)")
        '
        'OPTIONS_EDITOR_SHADERS_RAIN_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_RAIN_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_RAIN_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_RAIN_LABEL.Location = New System.Drawing.Point(6, 267)
        Me.OPTIONS_EDITOR_SHADERS_RAIN_LABEL.Name = "OPTIONS_EDITOR_SHADERS_RAIN_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_RAIN_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_RAIN_LABEL.TabIndex = 9976
        Me.OPTIONS_EDITOR_SHADERS_RAIN_LABEL.Text = "Raindrops on canopy"
        '
        'OPTIONS_EDITOR_SHADERS_HEAT_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_HEAT_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_HEAT_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_HEAT_LABEL.Location = New System.Drawing.Point(6, 292)
        Me.OPTIONS_EDITOR_SHADERS_HEAT_LABEL.Name = "OPTIONS_EDITOR_SHADERS_HEAT_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_HEAT_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_HEAT_LABEL.TabIndex = 9977
        Me.OPTIONS_EDITOR_SHADERS_HEAT_LABEL.Text = "Heat blur effect / quality"
        '
        'OPTIONS_EDITOR_SHADERS_DOF_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_DOF_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_DOF_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_DOF_LABEL.Location = New System.Drawing.Point(6, 317)
        Me.OPTIONS_EDITOR_SHADERS_DOF_LABEL.Name = "OPTIONS_EDITOR_SHADERS_DOF_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_DOF_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_DOF_LABEL.TabIndex = 9978
        Me.OPTIONS_EDITOR_SHADERS_DOF_LABEL.Text = "Depth of field / quality"
        '
        'OPTIONS_EDITOR_SHADERS_LENS_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_LENS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_LENS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_LENS_LABEL.Location = New System.Drawing.Point(6, 342)
        Me.OPTIONS_EDITOR_SHADERS_LENS_LABEL.Name = "OPTIONS_EDITOR_SHADERS_LENS_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_LENS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_LENS_LABEL.TabIndex = 9979
        Me.OPTIONS_EDITOR_SHADERS_LENS_LABEL.Text = "Ext. camera lens effects"
        '
        'OPTIONS_EDITOR_SHADERS_BLUR_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_BLUR_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_BLUR_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_BLUR_LABEL.Location = New System.Drawing.Point(6, 367)
        Me.OPTIONS_EDITOR_SHADERS_BLUR_LABEL.Name = "OPTIONS_EDITOR_SHADERS_BLUR_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_BLUR_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_BLUR_LABEL.TabIndex = 9980
        Me.OPTIONS_EDITOR_SHADERS_BLUR_LABEL.Text = "Ext. camera motion blur"
        '
        'OPTIONS_EDITOR_SHADERS_CLRGRD_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_CLRGRD_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_CLRGRD_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_CLRGRD_LABEL.Location = New System.Drawing.Point(6, 417)
        Me.OPTIONS_EDITOR_SHADERS_CLRGRD_LABEL.Name = "OPTIONS_EDITOR_SHADERS_CLRGRD_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_CLRGRD_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_CLRGRD_LABEL.TabIndex = 9982
        Me.OPTIONS_EDITOR_SHADERS_CLRGRD_LABEL.Text = "Color grading lookup tables"
        '
        'OPTIONS_EDITOR_SHADERS_BLURAMT_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_LABEL.Location = New System.Drawing.Point(6, 392)
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_LABEL.Name = "OPTIONS_EDITOR_SHADERS_BLURAMT_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_LABEL.TabIndex = 9981
        Me.OPTIONS_EDITOR_SHADERS_BLURAMT_LABEL.Text = "Ext. camera motion blur amount"
        '
        'OPTIONS_EDITOR_SHADERS_SSLR_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_SSLR_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_SSLR_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_SSLR_LABEL.Location = New System.Drawing.Point(6, 194)
        Me.OPTIONS_EDITOR_SHADERS_SSLR_LABEL.Name = "OPTIONS_EDITOR_SHADERS_SSLR_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_SSLR_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_SSLR_LABEL.TabIndex = 9985
        Me.OPTIONS_EDITOR_SHADERS_SSLR_LABEL.Text = "Screen space local reflections"
        '
        'OPTIONS_EDITOR_SHADERS_SSSH_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_SSSH_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_SSSH_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_SSSH_LABEL.Location = New System.Drawing.Point(6, 219)
        Me.OPTIONS_EDITOR_SHADERS_SSSH_LABEL.Name = "OPTIONS_EDITOR_SHADERS_SSSH_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_SSSH_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_SSSH_LABEL.TabIndex = 9986
        Me.OPTIONS_EDITOR_SHADERS_SSSH_LABEL.Text = "Screen space shadows"
        '
        'OPTIONS_EDITOR_SHADERS_OBJ_SH_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_OBJ_SH_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_OBJ_SH_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_OBJ_SH_LABEL.Location = New System.Drawing.Point(6, 21)
        Me.OPTIONS_EDITOR_SHADERS_OBJ_SH_LABEL.Name = "OPTIONS_EDITOR_SHADERS_OBJ_SH_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_OBJ_SH_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_OBJ_SH_LABEL.TabIndex = 9987
        Me.OPTIONS_EDITOR_SHADERS_OBJ_SH_LABEL.Text = "Object shadows quality"
        '
        'OPTIONS_EDITOR_SHADERS_TRN_SH_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_TRN_SH_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_TRN_SH_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_TRN_SH_LABEL.Location = New System.Drawing.Point(6, 46)
        Me.OPTIONS_EDITOR_SHADERS_TRN_SH_LABEL.Name = "OPTIONS_EDITOR_SHADERS_TRN_SH_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_TRN_SH_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_TRN_SH_LABEL.TabIndex = 9988
        Me.OPTIONS_EDITOR_SHADERS_TRN_SH_LABEL.Text = "Terrain shadows mode / quality"
        '
        'OPTIONS_EDITOR_SHADERS_CPT_SH_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_CPT_SH_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_CPT_SH_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_CPT_SH_LABEL.Location = New System.Drawing.Point(6, 71)
        Me.OPTIONS_EDITOR_SHADERS_CPT_SH_LABEL.Name = "OPTIONS_EDITOR_SHADERS_CPT_SH_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_CPT_SH_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_CPT_SH_LABEL.TabIndex = 9989
        Me.OPTIONS_EDITOR_SHADERS_CPT_SH_LABEL.Text = "Cockpit global illumination"
        '
        'OPTIONS_EDITOR_SHADERS_2ND_SH_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_2ND_SH_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_2ND_SH_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_2ND_SH_LABEL.Location = New System.Drawing.Point(6, 96)
        Me.OPTIONS_EDITOR_SHADERS_2ND_SH_LABEL.Name = "OPTIONS_EDITOR_SHADERS_2ND_SH_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_2ND_SH_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_2ND_SH_LABEL.TabIndex = 9990
        Me.OPTIONS_EDITOR_SHADERS_2ND_SH_LABEL.Text = "Secondary light source shadows"
        '
        'OPTIONS_EDITOR_SHADERS_BLR_SH_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_BLR_SH_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_BLR_SH_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_BLR_SH_LABEL.Location = New System.Drawing.Point(6, 121)
        Me.OPTIONS_EDITOR_SHADERS_BLR_SH_LABEL.Name = "OPTIONS_EDITOR_SHADERS_BLR_SH_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_BLR_SH_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_BLR_SH_LABEL.TabIndex = 9991
        Me.OPTIONS_EDITOR_SHADERS_BLR_SH_LABEL.Text = "Blur flat terrain shadows"
        '
        'OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX
        '
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.Items.AddRange(New Object() {"OFF", "LOW", "HIGH"})
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.Location = New System.Drawing.Point(230, 169)
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.Name = "OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX"
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.TabIndex = 10000
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX, "Sets Screen Space Ambient Occlusion Quality (Avg FPS Hit)(Increased Render Load)")
        Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.Visible = False
        '
        'OPTIONS_EDITOR_SHADERS_SSAO_LABEL
        '
        Me.OPTIONS_EDITOR_SHADERS_SSAO_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SHADERS_SSAO_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_SHADERS_SSAO_LABEL.Location = New System.Drawing.Point(6, 169)
        Me.OPTIONS_EDITOR_SHADERS_SSAO_LABEL.Name = "OPTIONS_EDITOR_SHADERS_SSAO_LABEL"
        Me.OPTIONS_EDITOR_SHADERS_SSAO_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_SHADERS_SSAO_LABEL.TabIndex = 9984
        Me.OPTIONS_EDITOR_SHADERS_SSAO_LABEL.Text = "Screen space ambient occlusion"
        '
        'TAB_CONTROL_OPTIONS_TERRAIN
        '
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_DENSITY_HEADER)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_DISTANCES_HEADER)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_OBJECTS_HEADER)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_FORREST_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_BIRD_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_ATMOSPHERE_LABEL)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_WATER_LABEL)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_TEXTURES_LABEL)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_SCENERY_LABEL)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_FORREST_LABEL)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_LABEL)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_LABEL)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_VISRNG_LABEL)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_CIVTRAF_LABEL)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_LABEL)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_BIRD_LABEL)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_LABEL)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Name = "TAB_CONTROL_OPTIONS_TERRAIN"
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Size = New System.Drawing.Size(807, 585)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.TabIndex = 2
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Text = "Terrain / Scenery"
        '
        'OPTIONS_EDITOR_TERRAIN_DENSITY_HEADER
        '
        Me.OPTIONS_EDITOR_TERRAIN_DENSITY_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_DENSITY_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_TERRAIN_DENSITY_HEADER.Location = New System.Drawing.Point(0, 278)
        Me.OPTIONS_EDITOR_TERRAIN_DENSITY_HEADER.Name = "OPTIONS_EDITOR_TERRAIN_DENSITY_HEADER"
        Me.OPTIONS_EDITOR_TERRAIN_DENSITY_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_TERRAIN_DENSITY_HEADER.TabIndex = 9993
        Me.OPTIONS_EDITOR_TERRAIN_DENSITY_HEADER.Text = "Terrain and objects rendering densities"
        '
        'OPTIONS_EDITOR_TERRAIN_DISTANCES_HEADER
        '
        Me.OPTIONS_EDITOR_TERRAIN_DISTANCES_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_DISTANCES_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_TERRAIN_DISTANCES_HEADER.Location = New System.Drawing.Point(0, 164)
        Me.OPTIONS_EDITOR_TERRAIN_DISTANCES_HEADER.Name = "OPTIONS_EDITOR_TERRAIN_DISTANCES_HEADER"
        Me.OPTIONS_EDITOR_TERRAIN_DISTANCES_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_TERRAIN_DISTANCES_HEADER.TabIndex = 9992
        Me.OPTIONS_EDITOR_TERRAIN_DISTANCES_HEADER.Text = "Terrain and objects rendering distances"
        '
        'OPTIONS_EDITOR_TERRAIN_OBJECTS_HEADER
        '
        Me.OPTIONS_EDITOR_TERRAIN_OBJECTS_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_OBJECTS_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_TERRAIN_OBJECTS_HEADER.Location = New System.Drawing.Point(0, 0)
        Me.OPTIONS_EDITOR_TERRAIN_OBJECTS_HEADER.Name = "OPTIONS_EDITOR_TERRAIN_OBJECTS_HEADER"
        Me.OPTIONS_EDITOR_TERRAIN_OBJECTS_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_TERRAIN_OBJECTS_HEADER.TabIndex = 9991
        Me.OPTIONS_EDITOR_TERRAIN_OBJECTS_HEADER.Text = "Terrain and objects rendering quality"
        '
        'OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE
        '
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE.Location = New System.Drawing.Point(500, 96)
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE.Name = "OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE"
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE.Size = New System.Drawing.Size(165, 22)
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE.TabIndex = 9989
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_TERRAIN_FORREST_VALUE
        '
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_VALUE.Location = New System.Drawing.Point(500, 121)
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_VALUE.Name = "OPTIONS_EDITOR_TERRAIN_FORREST_VALUE"
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_VALUE.Size = New System.Drawing.Size(165, 22)
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_VALUE.TabIndex = 9990
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE
        '
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE.Location = New System.Drawing.Point(500, 210)
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE.Name = "OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE"
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE.Size = New System.Drawing.Size(165, 22)
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE.TabIndex = 9987
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE
        '
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE.Location = New System.Drawing.Point(500, 235)
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE.Name = "OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE"
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE.Size = New System.Drawing.Size(165, 22)
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE.TabIndex = 9988
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE
        '
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE.Location = New System.Drawing.Point(500, 323)
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE.Name = "OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE"
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE.Size = New System.Drawing.Size(165, 22)
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE.TabIndex = 9984
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE
        '
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE.Location = New System.Drawing.Point(500, 348)
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE.Name = "OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE"
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE.Size = New System.Drawing.Size(165, 22)
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE.TabIndex = 9985
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_TERRAIN_BIRD_VALUE
        '
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_VALUE.Location = New System.Drawing.Point(500, 373)
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_VALUE.Name = "OPTIONS_EDITOR_TERRAIN_BIRD_VALUE"
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_VALUE.Size = New System.Drawing.Size(165, 22)
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_VALUE.TabIndex = 9986
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR
        '
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Location = New System.Drawing.Point(203, 377)
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Maximum = 100
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Name = "OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR"
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Size = New System.Drawing.Size(290, 16)
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.TabIndex = 5092
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR, resources.GetString("OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.ToolTip"))
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value = 1
        Me.OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR
        '
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Location = New System.Drawing.Point(203, 352)
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Maximum = 10
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Name = "OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR"
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Size = New System.Drawing.Size(290, 16)
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.TabIndex = 4796
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR, "Sets Terrain Chimney Smoke Density(Avg to Large FPS Hit)(Increases Render Load)")
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = 1
        Me.OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR
        '
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Location = New System.Drawing.Point(203, 238)
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Maximum = 100
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Minimum = 30
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Name = "OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR"
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Size = New System.Drawing.Size(290, 16)
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.TabIndex = 4794
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR, "Sets the Forrest Rendering Distance (Avg to High FPS Hit)(Increases Rendering Loa" &
        "d)")
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = 30
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR
        '
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Location = New System.Drawing.Point(203, 99)
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Maximum = 10
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Minimum = 1
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Name = "OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR"
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Size = New System.Drawing.Size(290, 16)
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.TabIndex = 4786
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR, "Sets the Scenery Render Quality (LOD Multiplier for Scenery Objects)(Avg FPS Hit)" &
        "(Increases Render Load)")
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = 1
        Me.OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR
        '
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Location = New System.Drawing.Point(203, 124)
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Maximum = 10
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Minimum = 1
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Name = "OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR"
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Size = New System.Drawing.Size(290, 16)
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.TabIndex = 4787
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR, "Sets the Forrest Rendering Quality (LOD Multiplier)(Avg to High FPS Hit)(Increase" &
        "s Rendering Load)")
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = 1
        Me.OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR
        '
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Location = New System.Drawing.Point(203, 213)
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Maximum = 150000
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Minimum = 100
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Name = "OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR"
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Size = New System.Drawing.Size(290, 16)
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.TabIndex = 4785
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR, "Sets the Preload Radius")
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = 100
        Me.OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX
        '
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.Items.AddRange(New Object() {"LOW", "MEDIUM", "HIGH"})
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.Location = New System.Drawing.Point(203, 71)
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.Name = "OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX"
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.TabIndex = 4775
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX, "Sets Water Rendering / Quality (Avg to High FPS Hit)(Increases Rendering Load)")
        '
        'OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX
        '
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
    End Sub

End Class
