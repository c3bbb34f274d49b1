Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart75()
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.Items.AddRange(New Object() {"LOW", "STANDARD", "HIGH", "ULTRA"})
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.Location = New System.Drawing.Point(203, 46)
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.Name = "OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX"
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.TabIndex = 4774
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX, "Sets Clouds / Atmosphere Quality (Med to High FPS Hit)(Increases Render Load, Inc" &
        "reases Shader Load, Increases GPU Memory usage)")
        '
        'OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX
        '
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.Items.AddRange(New Object() {"DISABLED", "LOW", "MEDIUM", "HIGH"})
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.Location = New System.Drawing.Point(203, 299)
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.Name = "OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX"
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.TabIndex = 4773
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX, "Sets Civilian traffic (Avg to Medium FPS Hit)(Increases Render Load)(Increases CP" &
        "U Pathing Usage)")
        '
        'OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX
        '
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.Items.AddRange(New Object() {"LOW", "MEDIUM", "HIGH", "ULTRA", "EXTREME"})
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.Location = New System.Drawing.Point(203, 185)
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.Name = "OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX"
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.TabIndex = 4772
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX, "Sets Visibility Range (Avg to Large FPS Hit)(Inreases Render Load, GPU Memory us" &
        "age, System Memory usage)")
        '
        'OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX
        '
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.Items.AddRange(New Object() {"LOW", "HIGH"})
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.Location = New System.Drawing.Point(203, 21)
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.Name = "OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX"
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.Size = New System.Drawing.Size(121, 22)
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.TabIndex = 4771
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX, "Sets Terrain Textures Quality (Small to Avg FPS Hit)(Increased GPU Memory usage," &
        " Increased System Memory usage)")
        '
        'OPTIONS_EDITOR_TERRAIN_ATMOSPHERE_LABEL
        '
        Me.OPTIONS_EDITOR_TERRAIN_ATMOSPHERE_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_ATMOSPHERE_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_ATMOSPHERE_LABEL.Location = New System.Drawing.Point(6, 46)
        Me.OPTIONS_EDITOR_TERRAIN_ATMOSPHERE_LABEL.Name = "OPTIONS_EDITOR_TERRAIN_ATMOSPHERE_LABEL"
        Me.OPTIONS_EDITOR_TERRAIN_ATMOSPHERE_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_TERRAIN_ATMOSPHERE_LABEL.TabIndex = 9973
        Me.OPTIONS_EDITOR_TERRAIN_ATMOSPHERE_LABEL.Text = "Atmosphere / clouds quality"
        '
        'OPTIONS_EDITOR_TERRAIN_WATER_LABEL
        '
        Me.OPTIONS_EDITOR_TERRAIN_WATER_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_WATER_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_WATER_LABEL.Location = New System.Drawing.Point(6, 71)
        Me.OPTIONS_EDITOR_TERRAIN_WATER_LABEL.Name = "OPTIONS_EDITOR_TERRAIN_WATER_LABEL"
        Me.OPTIONS_EDITOR_TERRAIN_WATER_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_TERRAIN_WATER_LABEL.TabIndex = 9974
        Me.OPTIONS_EDITOR_TERRAIN_WATER_LABEL.Text = "Water / sea rendering quality"
        '
        'OPTIONS_EDITOR_TERRAIN_TEXTURES_LABEL
        '
        Me.OPTIONS_EDITOR_TERRAIN_TEXTURES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_TEXTURES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_TEXTURES_LABEL.Location = New System.Drawing.Point(6, 21)
        Me.OPTIONS_EDITOR_TERRAIN_TEXTURES_LABEL.Name = "OPTIONS_EDITOR_TERRAIN_TEXTURES_LABEL"
        Me.OPTIONS_EDITOR_TERRAIN_TEXTURES_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_TERRAIN_TEXTURES_LABEL.TabIndex = 9972
        Me.OPTIONS_EDITOR_TERRAIN_TEXTURES_LABEL.Text = "Terrain textures quality"
        '
        'OPTIONS_EDITOR_TERRAIN_SCENERY_LABEL
        '
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_LABEL.Location = New System.Drawing.Point(6, 96)
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_LABEL.Name = "OPTIONS_EDITOR_TERRAIN_SCENERY_LABEL"
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_LABEL.TabIndex = 9975
        Me.OPTIONS_EDITOR_TERRAIN_SCENERY_LABEL.Text = "Scenery rendering quality"
        '
        'OPTIONS_EDITOR_TERRAIN_FORREST_LABEL
        '
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_LABEL.Location = New System.Drawing.Point(6, 121)
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_LABEL.Name = "OPTIONS_EDITOR_TERRAIN_FORREST_LABEL"
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_LABEL.TabIndex = 9976
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_LABEL.Text = "Forrest rendering quality"
        '
        'OPTIONS_EDITOR_TERRAIN_PRELOAD_LABEL
        '
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_LABEL.Location = New System.Drawing.Point(6, 210)
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_LABEL.Name = "OPTIONS_EDITOR_TERRAIN_PRELOAD_LABEL"
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_LABEL.TabIndex = 9978
        Me.OPTIONS_EDITOR_TERRAIN_PRELOAD_LABEL.Text = "Preload radius"
        '
        'OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_LABEL
        '
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_LABEL.Location = New System.Drawing.Point(6, 235)
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_LABEL.Name = "OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_LABEL"
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_LABEL.TabIndex = 9979
        Me.OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_LABEL.Text = "Forrest rendering distance"
        '
        'OPTIONS_EDITOR_TERRAIN_VISRNG_LABEL
        '
        Me.OPTIONS_EDITOR_TERRAIN_VISRNG_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_VISRNG_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_VISRNG_LABEL.Location = New System.Drawing.Point(6, 185)
        Me.OPTIONS_EDITOR_TERRAIN_VISRNG_LABEL.Name = "OPTIONS_EDITOR_TERRAIN_VISRNG_LABEL"
        Me.OPTIONS_EDITOR_TERRAIN_VISRNG_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_TERRAIN_VISRNG_LABEL.TabIndex = 9977
        Me.OPTIONS_EDITOR_TERRAIN_VISRNG_LABEL.Text = "Visibility range"
        '
        'OPTIONS_EDITOR_TERRAIN_CIVTRAF_LABEL
        '
        Me.OPTIONS_EDITOR_TERRAIN_CIVTRAF_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_CIVTRAF_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_CIVTRAF_LABEL.Location = New System.Drawing.Point(6, 299)
        Me.OPTIONS_EDITOR_TERRAIN_CIVTRAF_LABEL.Name = "OPTIONS_EDITOR_TERRAIN_CIVTRAF_LABEL"
        Me.OPTIONS_EDITOR_TERRAIN_CIVTRAF_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_TERRAIN_CIVTRAF_LABEL.TabIndex = 9980
        Me.OPTIONS_EDITOR_TERRAIN_CIVTRAF_LABEL.Text = "Civilian traffic density"
        '
        'OPTIONS_EDITOR_TERRAIN_CHIMNEY_LABEL
        '
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_LABEL.Location = New System.Drawing.Point(6, 349)
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_LABEL.Name = "OPTIONS_EDITOR_TERRAIN_CHIMNEY_LABEL"
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_LABEL.TabIndex = 9982
        Me.OPTIONS_EDITOR_TERRAIN_CHIMNEY_LABEL.Text = "Chimney smoke density"
        '
        'OPTIONS_EDITOR_TERRAIN_BIRD_LABEL
        '
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_LABEL.Location = New System.Drawing.Point(6, 374)
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_LABEL.Name = "OPTIONS_EDITOR_TERRAIN_BIRD_LABEL"
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_LABEL.TabIndex = 9983
        Me.OPTIONS_EDITOR_TERRAIN_BIRD_LABEL.Text = "Surface bird density"
        '
        'OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR
        '
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Location = New System.Drawing.Point(203, 327)
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Maximum = 1500
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Name = "OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR"
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Size = New System.Drawing.Size(290, 16)
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.TabIndex = 4795
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR, "Sets teh Grass/Terrain Clutter Density (Avg to Med FPS Hit)(Increases Render Load" &
        ")")
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = 1
        Me.OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_TERRAIN_CLUTTER_LABEL
        '
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_LABEL.Location = New System.Drawing.Point(6, 324)
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_LABEL.Name = "OPTIONS_EDITOR_TERRAIN_CLUTTER_LABEL"
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_LABEL.TabIndex = 9981
        Me.OPTIONS_EDITOR_TERRAIN_CLUTTER_LABEL.Text = "Clutter / grass density"
        '
        'TAB_CONTROL_OPTIONS_VR
        '
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_HANDCONTROLLER_HEADER)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_MOUSE_HEADER)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_MIRROR_HEADER)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_HEADSET_HEADER)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_IPD_ENABLED_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_MSAA_MASK_ENABLED_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_BLOOM_ENABLED_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_HMD_AUDIO_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_ENABLED_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_MIRROR_RES_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_MIRROR_CROP_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_MIRROR_SRC_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CURSOR_CONFINE_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CURSOR_ENABLE_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_DEBUG_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_STICK_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_THROTTLE_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_JTTHROTTLE_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ENABLE_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_POINTER_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_GRIP_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_PXLDEN_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_IPDDIS_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_MSKSIZE_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_PXLDEN_VALUE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_IPDDIS_VALUE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_MSKSIZE_VALUE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_LABEL)
        Me.TAB_CONTROL_OPTIONS_VR.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_VR.Name = "TAB_CONTROL_OPTIONS_VR"
        Me.TAB_CONTROL_OPTIONS_VR.Size = New System.Drawing.Size(807, 585)
        Me.TAB_CONTROL_OPTIONS_VR.TabIndex = 3
        Me.TAB_CONTROL_OPTIONS_VR.Text = "VR"
        '
        'OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH
        '
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Location = New System.Drawing.Point(230, 171)
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Name = "OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH"
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.TabIndex = 9993
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH, "Enables OpenXR Eye-Gazing")
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH
        '
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Location = New System.Drawing.Point(230, 146)
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Name = "OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH"
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.TabIndex = 9992
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH, "Enables OpenXR Quad-Views")
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL.Location = New System.Drawing.Point(6, 146)
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL.TabIndex = 9994
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL.Text = "VR headset Quadview enabled"
        '
        'OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL.Location = New System.Drawing.Point(6, 171)
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL.Name = "OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL.TabIndex = 9995
        Me.OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL.Text = "VR headset Eyegaze enabled"
        '
        'OPTIONS_EDITOR_VIEWS_VR_HANDCONTROLLER_HEADER
        '
        Me.OPTIONS_EDITOR_VIEWS_VR_HANDCONTROLLER_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_VR_HANDCONTROLLER_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_VIEWS_VR_HANDCONTROLLER_HEADER.Location = New System.Drawing.Point(0, 388)
        Me.OPTIONS_EDITOR_VIEWS_VR_HANDCONTROLLER_HEADER.Name = "OPTIONS_EDITOR_VIEWS_VR_HANDCONTROLLER_HEADER"
        Me.OPTIONS_EDITOR_VIEWS_VR_HANDCONTROLLER_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_VIEWS_VR_HANDCONTROLLER_HEADER.TabIndex = 9991
        Me.OPTIONS_EDITOR_VIEWS_VR_HANDCONTROLLER_HEADER.Text = "Virtual reality controller options"
        '
        'OPTIONS_EDITOR_VIEWS_VR_MOUSE_HEADER
        '
        Me.OPTIONS_EDITOR_VIEWS_VR_MOUSE_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_VR_MOUSE_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_VIEWS_VR_MOUSE_HEADER.Location = New System.Drawing.Point(0, 303)
        Me.OPTIONS_EDITOR_VIEWS_VR_MOUSE_HEADER.Name = "OPTIONS_EDITOR_VIEWS_VR_MOUSE_HEADER"
        Me.OPTIONS_EDITOR_VIEWS_VR_MOUSE_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_VIEWS_VR_MOUSE_HEADER.TabIndex = 9990
        Me.OPTIONS_EDITOR_VIEWS_VR_MOUSE_HEADER.Text = "Virtual reality cursor options"
        '
        'OPTIONS_EDITOR_VIEWS_VR_MIRROR_HEADER
        '
        Me.OPTIONS_EDITOR_VIEWS_VR_MIRROR_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_VR_MIRROR_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_VIEWS_VR_MIRROR_HEADER.Location = New System.Drawing.Point(0, 201)
        Me.OPTIONS_EDITOR_VIEWS_VR_MIRROR_HEADER.Name = "OPTIONS_EDITOR_VIEWS_VR_MIRROR_HEADER"
        Me.OPTIONS_EDITOR_VIEWS_VR_MIRROR_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_VIEWS_VR_MIRROR_HEADER.TabIndex = 9989
        Me.OPTIONS_EDITOR_VIEWS_VR_MIRROR_HEADER.Text = "Virtual reality mirror options"
        '
        'OPTIONS_EDITOR_VIEWS_VR_HEADSET_HEADER
        '
        Me.OPTIONS_EDITOR_VIEWS_VR_HEADSET_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_VR_HEADSET_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_VIEWS_VR_HEADSET_HEADER.Location = New System.Drawing.Point(0, 0)
        Me.OPTIONS_EDITOR_VIEWS_VR_HEADSET_HEADER.Name = "OPTIONS_EDITOR_VIEWS_VR_HEADSET_HEADER"
        Me.OPTIONS_EDITOR_VIEWS_VR_HEADSET_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_VIEWS_VR_HEADSET_HEADER.TabIndex = 9988
        Me.OPTIONS_EDITOR_VIEWS_VR_HEADSET_HEADER.Text = "Virtual reality graphics options"
        '
        'OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE
        '
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.Location = New System.Drawing.Point(645, 435)
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.Name = "OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE"
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.Size = New System.Drawing.Size(145, 22)
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.TabIndex = 9985
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE
        '
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.Location = New System.Drawing.Point(645, 485)
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.Name = "OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE"
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.Size = New System.Drawing.Size(145, 22)
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.TabIndex = 9986
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE
        '
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.Location = New System.Drawing.Point(645, 535)
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.Name = "OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE"
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.Size = New System.Drawing.Size(145, 22)
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.TabIndex = 9987
        Me.OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR
        '
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Location = New System.Drawing.Point(412, 537)
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Maximum = 20
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Name = "OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR"
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Size = New System.Drawing.Size(230, 16)
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.TabIndex = 4816
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR, "Hand Controller Z Axis Offset")
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR
        '
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Location = New System.Drawing.Point(412, 487)
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Maximum = 20
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Name = "OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR"
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Size = New System.Drawing.Size(230, 16)
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.TabIndex = 4813
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR, "Hand Controller Y Axis Offset")
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR
        '
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Location = New System.Drawing.Point(412, 437)
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Maximum = 20
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Name = "OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR"
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Size = New System.Drawing.Size(230, 16)
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.TabIndex = 4810
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR, "Hand Controller X Axis Offset")
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX
        '
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
    End Sub

End Class
