Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart78()
        'OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX
        '
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.Items.AddRange(New Object() {"Lat Long Standard", "Lat Long Decimal Minutes", "Lat Long Precise", "MGRS Grid", "Metric"})
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.Location = New System.Drawing.Point(674, 303)
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.Name = "OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX"
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.Size = New System.Drawing.Size(130, 22)
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.TabIndex = 5138
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX, "Sets Avionics Language")
        '
        'OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX
        '
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.Items.AddRange(New Object() {"FULL LABELS", "ABBREVIATED", "SYMBOL ONLY", "DOT NEUTRAL", "NO LABELS"})
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.Location = New System.Drawing.Point(674, 171)
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.Name = "OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX"
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.Size = New System.Drawing.Size(130, 22)
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.TabIndex = 5137
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX, "Sets Avionics Language")
        '
        'OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX
        '
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.Items.AddRange(New Object() {"NATO", "RUSSIAN"})
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.Location = New System.Drawing.Point(674, 278)
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.Name = "OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX"
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.Size = New System.Drawing.Size(130, 22)
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.TabIndex = 5136
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX, "Sets Avionics Language")
        '
        'OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX
        '
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.Items.AddRange(New Object() {"All Units", "Allies Only", "Fog Of War", "My Aircraft", "Map Only"})
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.Location = New System.Drawing.Point(674, 253)
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.Name = "OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX"
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.Size = New System.Drawing.Size(130, 22)
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.TabIndex = 5135
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX, "Sets Avionics Language")
        '
        'OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.Location = New System.Drawing.Point(674, 228)
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.TabIndex = 5134
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH, "Enables Pilot Body Rendering in Cockpit View")
        Me.OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Location = New System.Drawing.Point(251, 303)
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.TabIndex = 5131
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH, "Enables Player Cockpit Pad Locking")
        Me.OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.Location = New System.Drawing.Point(251, 328)
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.TabIndex = 5130
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH, "Enables Player Cockpit Snap Views")
        Me.OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Location = New System.Drawing.Point(251, 253)
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.TabIndex = 5129
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH, "Enables Flight Control Stick Rendering in Cockpit View")
        Me.OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Location = New System.Drawing.Point(251, 228)
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.TabIndex = 5128
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH, "Enables Pilot Body Rendering in Cockpit View")
        Me.OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Location = New System.Drawing.Point(251, 278)
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.TabIndex = 5127
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH, "Enables G-Forces Pilot Head Movement")
        Me.OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.Location = New System.Drawing.Point(251, 353)
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.TabIndex = 5126
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH, "Enables Player Cockpit Recon Mode")
        Me.OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX
        '
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.Items.AddRange(New Object() {"ENGLISH", "NATIVE"})
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.Location = New System.Drawing.Point(674, 146)
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.Name = "OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX"
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.Size = New System.Drawing.Size(130, 22)
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.TabIndex = 5117
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX, "Sets Avionics Language")
        '
        'OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Location = New System.Drawing.Point(674, 96)
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.TabIndex = 5116
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH, "Enables Status Bar in Cockpit View")
        Me.OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Location = New System.Drawing.Point(674, 71)
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.TabIndex = 5114
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH, "Enables Realtime Battle Damage Assessment Window")
        Me.OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Location = New System.Drawing.Point(251, 378)
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.TabIndex = 5113
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH, "Enables Enables Mini-HUD / HMD Overlay for FC3 Aircraft")
        Me.OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_INPUT_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Location = New System.Drawing.Point(674, 46)
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_INPUT_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.TabIndex = 5112
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH, "Enables Player's Controls Indicator Window")
        Me.OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_CHAT_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Location = New System.Drawing.Point(674, 21)
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_CHAT_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.TabIndex = 5111
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH, "Enables Multi-player Chat Window/Console on Mission Start")
        Me.OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX
        '
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.Items.AddRange(New Object() {"NONE", "FLOATING", "SHAKING"})
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.Location = New System.Drawing.Point(251, 171)
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.Name = "OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX"
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.Size = New System.Drawing.Size(90, 22)
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.TabIndex = 5103
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX, "Sets External Aircraft (F2) Camera Movement Effect")
        '
        'OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.Location = New System.Drawing.Point(251, 121)
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.TabIndex = 5102
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH, "Enables Theater / AWACs (F10) View")
        Me.OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Location = New System.Drawing.Point(251, 146)
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.TabIndex = 5101
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH, "Enables Airport / Free (F11) View")
        Me.OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.BackgroundColor = System.Drawing.Color.Empty
    End Sub

End Class
