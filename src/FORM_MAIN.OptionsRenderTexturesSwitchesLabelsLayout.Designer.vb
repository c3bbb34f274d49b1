Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart72()
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Location = New System.Drawing.Point(190, 223)
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Maximum = 35
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Minimum = 10
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Name = "OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR"
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Size = New System.Drawing.Size(335, 16)
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.TabIndex = 4750
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR, "Sets gamma values")
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value = 22
        Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX
        '
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.Items.AddRange(New Object() {"JPEG", "BITMAP", "PNG"})
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.Location = New System.Drawing.Point(190, 320)
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.Name = "OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX"
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.Size = New System.Drawing.Size(110, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.TabIndex = 4743
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX, "Sets your screenshot format")
        '
        'OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX
        '
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.Items.AddRange(New Object() {"LOW", "MEDIUM", "HIGH"})
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.Location = New System.Drawing.Point(190, 373)
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.Name = "OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX"
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.Size = New System.Drawing.Size(110, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.TabIndex = 4742
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX, "Sets object Textures Quality (Small FPS Hit)(Increases GPU Memory Usage)")
        '
        'OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH
        '
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Location = New System.Drawing.Point(190, 145)
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Name = "OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH"
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.TabIndex = 4737
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH, "Enables Reflections (Avg FPS Hit)(Increases Render Load)")
        Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH
        '
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Location = New System.Drawing.Point(190, 120)
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Name = "OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH"
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.TabIndex = 4736
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH, "Enables Mirrors (Avg FPS Hit)(Increases Render Load)")
        Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH
        '
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.Location = New System.Drawing.Point(470, 145)
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.Name = "OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH"
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.TabIndex = 4739
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH, "Enables Full Screen Window")
        Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH
        '
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Location = New System.Drawing.Point(470, 120)
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Name = "OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH"
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.TabIndex = 4738
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH, "Enables V-Sync")
        Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX
        '
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.Items.AddRange(New Object() {"256x256", "512x512", "512x512 Every Frame", "1024x1024", "1024x1024 Every Frame"})
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.Location = New System.Drawing.Point(190, 95)
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.Name = "OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX"
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.Size = New System.Drawing.Size(227, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.TabIndex = 4731
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX, "Sets your MFD/Avionics Rendering resolution (Avg FPS hit)(Increases Render Load)")
        '
        'OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX
        '
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.Location = New System.Drawing.Point(190, 70)
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.Name = "OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX"
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.Size = New System.Drawing.Size(227, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.TabIndex = 4730
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX, "Sets your monitor profile")
        '
        'OPTIONS_EDITOR_RENDER_WIDTH_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_WIDTH_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_WIDTH_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_WIDTH_LABEL.Location = New System.Drawing.Point(6, 20)
        Me.OPTIONS_EDITOR_RENDER_WIDTH_LABEL.Name = "OPTIONS_EDITOR_RENDER_WIDTH_LABEL"
        Me.OPTIONS_EDITOR_RENDER_WIDTH_LABEL.Size = New System.Drawing.Size(264, 22)
        Me.OPTIONS_EDITOR_RENDER_WIDTH_LABEL.TabIndex = 9983
        Me.OPTIONS_EDITOR_RENDER_WIDTH_LABEL.Text = "Render window width"
        '
        'OPTIONS_EDITOR_RENDER_HEIGHT_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_HEIGHT_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_HEIGHT_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_HEIGHT_LABEL.Location = New System.Drawing.Point(6, 45)
        Me.OPTIONS_EDITOR_RENDER_HEIGHT_LABEL.Name = "OPTIONS_EDITOR_RENDER_HEIGHT_LABEL"
        Me.OPTIONS_EDITOR_RENDER_HEIGHT_LABEL.Size = New System.Drawing.Size(264, 22)
        Me.OPTIONS_EDITOR_RENDER_HEIGHT_LABEL.TabIndex = 9984
        Me.OPTIONS_EDITOR_RENDER_HEIGHT_LABEL.Text = "Render window height"
        '
        'OPTIONS_EDITOR_RENDER_MONITOR_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_MONITOR_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_MONITOR_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_MONITOR_LABEL.Location = New System.Drawing.Point(6, 70)
        Me.OPTIONS_EDITOR_RENDER_MONITOR_LABEL.Name = "OPTIONS_EDITOR_RENDER_MONITOR_LABEL"
        Me.OPTIONS_EDITOR_RENDER_MONITOR_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_MONITOR_LABEL.TabIndex = 9985
        Me.OPTIONS_EDITOR_RENDER_MONITOR_LABEL.Text = "Monitor render profile"
        '
        'OPTIONS_EDITOR_RENDER_AVIONICS_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_AVIONICS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_AVIONICS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_AVIONICS_LABEL.Location = New System.Drawing.Point(6, 95)
        Me.OPTIONS_EDITOR_RENDER_AVIONICS_LABEL.Name = "OPTIONS_EDITOR_RENDER_AVIONICS_LABEL"
        Me.OPTIONS_EDITOR_RENDER_AVIONICS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_AVIONICS_LABEL.TabIndex = 9986
        Me.OPTIONS_EDITOR_RENDER_AVIONICS_LABEL.Text = "Avionics render resolution"
        '
        'OPTIONS_EDITOR_RENDER_FPSLIMIT_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_FPSLIMIT_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_FPSLIMIT_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_FPSLIMIT_LABEL.Location = New System.Drawing.Point(6, 170)
        Me.OPTIONS_EDITOR_RENDER_FPSLIMIT_LABEL.Name = "OPTIONS_EDITOR_RENDER_FPSLIMIT_LABEL"
        Me.OPTIONS_EDITOR_RENDER_FPSLIMIT_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_FPSLIMIT_LABEL.TabIndex = 9989
        Me.OPTIONS_EDITOR_RENDER_FPSLIMIT_LABEL.Text = "Maximum FPS / Frequency"
        '
        'OPTIONS_EDITOR_RENDER_VSYNC_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_VSYNC_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_VSYNC_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_VSYNC_LABEL.Location = New System.Drawing.Point(285, 120)
        Me.OPTIONS_EDITOR_RENDER_VSYNC_LABEL.Name = "OPTIONS_EDITOR_RENDER_VSYNC_LABEL"
        Me.OPTIONS_EDITOR_RENDER_VSYNC_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_VSYNC_LABEL.TabIndex = 9990
        Me.OPTIONS_EDITOR_RENDER_VSYNC_LABEL.Text = "Force display v-sync"
        '
        'OPTIONS_EDITOR_RENDER_FULLSCREEN_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_FULLSCREEN_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_FULLSCREEN_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_FULLSCREEN_LABEL.Location = New System.Drawing.Point(285, 145)
        Me.OPTIONS_EDITOR_RENDER_FULLSCREEN_LABEL.Name = "OPTIONS_EDITOR_RENDER_FULLSCREEN_LABEL"
        Me.OPTIONS_EDITOR_RENDER_FULLSCREEN_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_FULLSCREEN_LABEL.TabIndex = 9991
        Me.OPTIONS_EDITOR_RENDER_FULLSCREEN_LABEL.Text = "Force display full screen"
        '
        'OPTIONS_EDITOR_RENDER_MIRRORS_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_MIRRORS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_MIRRORS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_MIRRORS_LABEL.Location = New System.Drawing.Point(6, 120)
        Me.OPTIONS_EDITOR_RENDER_MIRRORS_LABEL.Name = "OPTIONS_EDITOR_RENDER_MIRRORS_LABEL"
        Me.OPTIONS_EDITOR_RENDER_MIRRORS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_MIRRORS_LABEL.TabIndex = 9987
        Me.OPTIONS_EDITOR_RENDER_MIRRORS_LABEL.Text = "Render viewport mirrors"
        '
        'OPTIONS_EDITOR_RENDER_REFLECTIONS_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_REFLECTIONS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_REFLECTIONS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_REFLECTIONS_LABEL.Location = New System.Drawing.Point(6, 145)
        Me.OPTIONS_EDITOR_RENDER_REFLECTIONS_LABEL.Name = "OPTIONS_EDITOR_RENDER_REFLECTIONS_LABEL"
        Me.OPTIONS_EDITOR_RENDER_REFLECTIONS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_REFLECTIONS_LABEL.TabIndex = 9988
        Me.OPTIONS_EDITOR_RENDER_REFLECTIONS_LABEL.Text = "Render texture reflections"
        '
        'OPTIONS_EDITOR_RENDER_ASPECT_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_ASPECT_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_ASPECT_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_ASPECT_LABEL.Location = New System.Drawing.Point(285, 20)
        Me.OPTIONS_EDITOR_RENDER_ASPECT_LABEL.Name = "OPTIONS_EDITOR_RENDER_ASPECT_LABEL"
        Me.OPTIONS_EDITOR_RENDER_ASPECT_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_ASPECT_LABEL.TabIndex = 9992
        Me.OPTIONS_EDITOR_RENDER_ASPECT_LABEL.Text = "Render aspect ratio"
        '
        'OPTIONS_EDITOR_RENDER_TEXTURES_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_TEXTURES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_TEXTURES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_TEXTURES_LABEL.Location = New System.Drawing.Point(6, 373)
        Me.OPTIONS_EDITOR_RENDER_TEXTURES_LABEL.Name = "OPTIONS_EDITOR_RENDER_TEXTURES_LABEL"
        Me.OPTIONS_EDITOR_RENDER_TEXTURES_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_TEXTURES_LABEL.TabIndex = 9993
        Me.OPTIONS_EDITOR_RENDER_TEXTURES_LABEL.Text = "Objects texture quality"
        '
        'OPTIONS_EDITOR_RENDER_SSAA_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_SSAA_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_SSAA_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_SSAA_LABEL.Location = New System.Drawing.Point(6, 423)
        Me.OPTIONS_EDITOR_RENDER_SSAA_LABEL.Name = "OPTIONS_EDITOR_RENDER_SSAA_LABEL"
        Me.OPTIONS_EDITOR_RENDER_SSAA_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_SSAA_LABEL.TabIndex = 9995
        Me.OPTIONS_EDITOR_RENDER_SSAA_LABEL.Text = "Super sample AA Samples"
        '
        'OPTIONS_EDITOR_RENDER_FSAF_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_FSAF_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_FSAF_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_FSAF_LABEL.Location = New System.Drawing.Point(6, 448)
        Me.OPTIONS_EDITOR_RENDER_FSAF_LABEL.Name = "OPTIONS_EDITOR_RENDER_FSAF_LABEL"
        Me.OPTIONS_EDITOR_RENDER_FSAF_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_FSAF_LABEL.TabIndex = 9996
        Me.OPTIONS_EDITOR_RENDER_FSAF_LABEL.Text = "Anisotropic filtering samples"
        '
        'OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Location = New System.Drawing.Point(6, 523)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Name = "OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL"
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.TabIndex = 9999
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Text = "Upscaling sharpening"
        '
        'OPTIONS_EDITOR_RENDER_UPSCALING_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_LABEL.Location = New System.Drawing.Point(6, 473)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_LABEL.Name = "OPTIONS_EDITOR_RENDER_UPSCALING_LABEL"
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_LABEL.TabIndex = 9997
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_LABEL.Text = "Upscaling mode"
        '
        'OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Location = New System.Drawing.Point(6, 498)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Name = "OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL"
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.TabIndex = 9998
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Text = "Upscaling scale"
        '
        'OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE
        '
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Location = New System.Drawing.Point(370, 498)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Name = "OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE"
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Size = New System.Drawing.Size(165, 22)
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.TabIndex = 10002
        Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_RENDER_FPS_VALUE
        '
        Me.OPTIONS_EDITOR_RENDER_FPS_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_FPS_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_FPS_VALUE.Location = New System.Drawing.Point(560, 170)
        Me.OPTIONS_EDITOR_RENDER_FPS_VALUE.Name = "OPTIONS_EDITOR_RENDER_FPS_VALUE"
        Me.OPTIONS_EDITOR_RENDER_FPS_VALUE.Size = New System.Drawing.Size(240, 22)
        Me.OPTIONS_EDITOR_RENDER_FPS_VALUE.TabIndex = 10009
        Me.OPTIONS_EDITOR_RENDER_FPS_VALUE.Text = "180 Hz (DEFAULT)"
        '
        'OPTIONS_EDITOR_RENDER_LOD_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_LOD_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_LOD_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_LOD_LABEL.Location = New System.Drawing.Point(6, 195)
        Me.OPTIONS_EDITOR_RENDER_LOD_LABEL.Name = "OPTIONS_EDITOR_RENDER_LOD_LABEL"
        Me.OPTIONS_EDITOR_RENDER_LOD_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_LOD_LABEL.TabIndex = 10010
        Me.OPTIONS_EDITOR_RENDER_LOD_LABEL.Text = "LOD switching factor"
        '
        'OPTIONS_EDITOR_RENDER_GAMMA_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_GAMMA_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_GAMMA_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_GAMMA_LABEL.Location = New System.Drawing.Point(6, 220)
        Me.OPTIONS_EDITOR_RENDER_GAMMA_LABEL.Name = "OPTIONS_EDITOR_RENDER_GAMMA_LABEL"
        Me.OPTIONS_EDITOR_RENDER_GAMMA_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_GAMMA_LABEL.TabIndex = 10011
        Me.OPTIONS_EDITOR_RENDER_GAMMA_LABEL.Text = "Render window gamma"
        '
        'OPTIONS_EDITOR_RENDER_FOV_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_FOV_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_FOV_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_FOV_LABEL.Location = New System.Drawing.Point(6, 245)
        Me.OPTIONS_EDITOR_RENDER_FOV_LABEL.Name = "OPTIONS_EDITOR_RENDER_FOV_LABEL"
        Me.OPTIONS_EDITOR_RENDER_FOV_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_FOV_LABEL.TabIndex = 10012
        Me.OPTIONS_EDITOR_RENDER_FOV_LABEL.Text = "External field of view"
        '
        'OPTIONS_EDITOR_RENDER_GUI_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_GUI_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_GUI_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_GUI_LABEL.Location = New System.Drawing.Point(6, 270)
        Me.OPTIONS_EDITOR_RENDER_GUI_LABEL.Name = "OPTIONS_EDITOR_RENDER_GUI_LABEL"
        Me.OPTIONS_EDITOR_RENDER_GUI_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_GUI_LABEL.TabIndex = 10013
        Me.OPTIONS_EDITOR_RENDER_GUI_LABEL.Text = "Scale Menu / GUI"
        '
        'OPTIONS_EDITOR_RENDER_MSG_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_MSG_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_MSG_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_MSG_LABEL.Location = New System.Drawing.Point(6, 295)
        Me.OPTIONS_EDITOR_RENDER_MSG_LABEL.Name = "OPTIONS_EDITOR_RENDER_MSG_LABEL"
        Me.OPTIONS_EDITOR_RENDER_MSG_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_MSG_LABEL.TabIndex = 10014
        Me.OPTIONS_EDITOR_RENDER_MSG_LABEL.Text = "Messages font scale"
        '
        'OPTIONS_EDITOR_RENDER_SCRSHT_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_SCRSHT_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_SCRSHT_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_SCRSHT_LABEL.Location = New System.Drawing.Point(6, 320)
        Me.OPTIONS_EDITOR_RENDER_SCRSHT_LABEL.Name = "OPTIONS_EDITOR_RENDER_SCRSHT_LABEL"
        Me.OPTIONS_EDITOR_RENDER_SCRSHT_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_SCRSHT_LABEL.TabIndex = 10015
        Me.OPTIONS_EDITOR_RENDER_SCRSHT_LABEL.Text = "Screenshot image format"
        '
        'OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX
        '
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Items.AddRange(New Object() {"OFF", "Multi-Sample Anti-Aliasing 2.0x", "Multi-Sample Anti-Aliasing 4.0x", "Temporal Anti-Aliasing", "Deep Learning Anti-Aliasting (RTX)"})
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Location = New System.Drawing.Point(190, 398)
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Name = "OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX"
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Size = New System.Drawing.Size(243, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.TabIndex = 4762
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX, "Sets MSAA Mode (Large FPS Hit)(Increases Render Load and GPU Memory usage)")
        '
        'OPTIONS_EDITOR_RENDER_USER_MSAA
        '
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.AllowDrop = True
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.CausesValidation = False
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.FormattingEnabled = True
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.ItemHeight = 16
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.Items.AddRange(New Object() {"DISABLED", "2X", "4X"})
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.Location = New System.Drawing.Point(190, 398)
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.Name = "OPTIONS_EDITOR_RENDER_USER_MSAA"
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.Size = New System.Drawing.Size(100, 22)
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.TabIndex = 4763
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_RENDER_USER_MSAA.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_USER_MSAA, "Sets MSAA Mode (Large FPS Hit)(Increases Render Load and GPU Memory usage)")
        '
        'OPTIONS_EDITOR_RENDER_FSAA_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_FSAA_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_FSAA_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_FSAA_LABEL.Location = New System.Drawing.Point(6, 398)
        Me.OPTIONS_EDITOR_RENDER_FSAA_LABEL.Name = "OPTIONS_EDITOR_RENDER_FSAA_LABEL"
        Me.OPTIONS_EDITOR_RENDER_FSAA_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_FSAA_LABEL.TabIndex = 9994
        Me.OPTIONS_EDITOR_RENDER_FSAA_LABEL.Text = "Anti-aliasing mode"
        '
        'OPTIONS_EDITOR_RENDER_MSAA_LABEL
        '
        Me.OPTIONS_EDITOR_RENDER_MSAA_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_RENDER_MSAA_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_MSAA_LABEL.Location = New System.Drawing.Point(6, 398)
        Me.OPTIONS_EDITOR_RENDER_MSAA_LABEL.Name = "OPTIONS_EDITOR_RENDER_MSAA_LABEL"
        Me.OPTIONS_EDITOR_RENDER_MSAA_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_RENDER_MSAA_LABEL.TabIndex = 10000
        Me.OPTIONS_EDITOR_RENDER_MSAA_LABEL.Text = "Multi-sample AA Samples"
        Me.OPTIONS_EDITOR_RENDER_MSAA_LABEL.Visible = False
        '
        'TAB_CONTROL_OPTIONS_SHADERS
        '
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_POSTPROCESS_HEADER)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_SCREENSPACE_HEADER)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_LIGHTING_HEADER)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX)

    End Sub

End Class
