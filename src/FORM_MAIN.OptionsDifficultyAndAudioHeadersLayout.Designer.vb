Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart80()
        '
        'OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Location = New System.Drawing.Point(267, 45)
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.TabIndex = 5135
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH, "Enables Random System Failures")
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Location = New System.Drawing.Point(267, 369)
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.TabIndex = 5133
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH, "Enables Player Unlimited Fuel")
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Location = New System.Drawing.Point(267, 344)
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.TabIndex = 5131
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH, "Enables PLayer Unlimited Ammo")
        Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.Items.AddRange(New Object() {"NONE", "REDUCED", "REALISTIC"})
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.Location = New System.Drawing.Point(267, 265)
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.Name = "OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX"
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.Size = New System.Drawing.Size(110, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.TabIndex = 5127
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX, "Sets Flight Model G-Force Effects")
        '
        'OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Location = New System.Drawing.Point(267, 130)
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.TabIndex = 5126
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH, "Enables Player Respawns")
        Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Location = New System.Drawing.Point(267, 105)
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.TabIndex = 5124
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH, "Enables Player Immortality")
        Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Location = New System.Drawing.Point(267, 240)
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.TabIndex = 5121
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH, "Enables Flight Model Wake Turbulence")
        Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Location = New System.Drawing.Point(267, 215)
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.TabIndex = 5119
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH, "Enables Flight Model Auto Trimming")
        Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Location = New System.Drawing.Point(267, 190)
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.TabIndex = 5117
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH, "Enables Flight Model Game Mode")
        Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.Location = New System.Drawing.Point(267, 20)
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.TabIndex = 5114
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH, "Enables Global Preset Override for Missions w/ Set Options.")
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_OVERRIDE_MSN_SETTINGS
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_OVERRIDE_MSN_SETTINGS.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_OVERRIDE_MSN_SETTINGS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_OVERRIDE_MSN_SETTINGS.Location = New System.Drawing.Point(6, 20)
        Me.OPTIONS_EDITOR_DIFFICULTY_OVERRIDE_MSN_SETTINGS.Name = "OPTIONS_EDITOR_DIFFICULTY_OVERRIDE_MSN_SETTINGS"
        Me.OPTIONS_EDITOR_DIFFICULTY_OVERRIDE_MSN_SETTINGS.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_OVERRIDE_MSN_SETTINGS.TabIndex = 9953
        Me.OPTIONS_EDITOR_DIFFICULTY_OVERRIDE_MSN_SETTINGS.Text = "Override mission settings"
        '
        'OPTIONS_EDITOR_DIFFICULTY_RANDOM_FAILURES
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_RANDOM_FAILURES.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_RANDOM_FAILURES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_RANDOM_FAILURES.Location = New System.Drawing.Point(6, 45)
        Me.OPTIONS_EDITOR_DIFFICULTY_RANDOM_FAILURES.Name = "OPTIONS_EDITOR_DIFFICULTY_RANDOM_FAILURES"
        Me.OPTIONS_EDITOR_DIFFICULTY_RANDOM_FAILURES.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_RANDOM_FAILURES.TabIndex = 9954
        Me.OPTIONS_EDITOR_DIFFICULTY_RANDOM_FAILURES.Text = "Random failures"
        '
        'OPTIONS_EDITOR_DIFFICULTY_PLAYER_IMMORTALITY
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_IMMORTALITY.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_IMMORTALITY.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_IMMORTALITY.Location = New System.Drawing.Point(6, 105)
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_IMMORTALITY.Name = "OPTIONS_EDITOR_DIFFICULTY_PLAYER_IMMORTALITY"
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_IMMORTALITY.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_IMMORTALITY.TabIndex = 9955
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_IMMORTALITY.Text = "Player immortality"
        '
        'OPTIONS_EDITOR_DIFFICULTY_PLAYER_RESPAWNS
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_RESPAWNS.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_RESPAWNS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_RESPAWNS.Location = New System.Drawing.Point(6, 130)
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_RESPAWNS.Name = "OPTIONS_EDITOR_DIFFICULTY_PLAYER_RESPAWNS"
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_RESPAWNS.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_RESPAWNS.TabIndex = 9956
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_RESPAWNS.Text = "Player respawns"
        '
        'OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GFORCES
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GFORCES.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GFORCES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GFORCES.Location = New System.Drawing.Point(6, 265)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GFORCES.Name = "OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GFORCES"
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GFORCES.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GFORCES.TabIndex = 9960
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GFORCES.Text = "Flight model G-force effects"
        '
        'OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_WAKETURBULENCE
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_WAKETURBULENCE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_WAKETURBULENCE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_WAKETURBULENCE.Location = New System.Drawing.Point(6, 240)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_WAKETURBULENCE.Name = "OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_WAKETURBULENCE"
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_WAKETURBULENCE.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_WAKETURBULENCE.TabIndex = 9959
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_WAKETURBULENCE.Text = "Flight model wake turbulence"
        '
        'OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_AUTOTRIM
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_AUTOTRIM.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_AUTOTRIM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_AUTOTRIM.Location = New System.Drawing.Point(6, 215)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_AUTOTRIM.Name = "OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_AUTOTRIM"
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_AUTOTRIM.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_AUTOTRIM.TabIndex = 9958
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_AUTOTRIM.Text = "Flight model auto trimmer"
        '
        'OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GAMEMODE
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GAMEMODE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GAMEMODE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GAMEMODE.Location = New System.Drawing.Point(6, 190)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GAMEMODE.Name = "OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GAMEMODE"
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GAMEMODE.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GAMEMODE.TabIndex = 9957
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GAMEMODE.Text = "Flight model game mode"
        '
        'OPTIONS_EDITOR_DIFFICULTY_FUEL
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_FUEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_FUEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_FUEL.Location = New System.Drawing.Point(6, 369)
        Me.OPTIONS_EDITOR_DIFFICULTY_FUEL.Name = "OPTIONS_EDITOR_DIFFICULTY_FUEL"
        Me.OPTIONS_EDITOR_DIFFICULTY_FUEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_FUEL.TabIndex = 9962
        Me.OPTIONS_EDITOR_DIFFICULTY_FUEL.Text = "Unlimited fuel"
        '
        'OPTIONS_EDITOR_DIFFICULTY_WEAPONS
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_WEAPONS.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_WEAPONS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_WEAPONS.Location = New System.Drawing.Point(6, 344)
        Me.OPTIONS_EDITOR_DIFFICULTY_WEAPONS.Name = "OPTIONS_EDITOR_DIFFICULTY_WEAPONS"
        Me.OPTIONS_EDITOR_DIFFICULTY_WEAPONS.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_WEAPONS.TabIndex = 9961
        Me.OPTIONS_EDITOR_DIFFICULTY_WEAPONS.Text = "Unlimited weapons"
        '
        'OPTIONS_EDITOR_DIFFICULTY_ALLIEDRADIOS
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDRADIOS.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDRADIOS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDRADIOS.Location = New System.Drawing.Point(6, 504)
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDRADIOS.Name = "OPTIONS_EDITOR_DIFFICULTY_ALLIEDRADIOS"
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDRADIOS.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDRADIOS.TabIndex = 9966
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDRADIOS.Text = "Allied radio reports"
        '
        'OPTIONS_EDITOR_DIFFICULTY_SITUATIONALRADIOS
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_SITUATIONALRADIOS.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_SITUATIONALRADIOS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_SITUATIONALRADIOS.Location = New System.Drawing.Point(6, 479)
        Me.OPTIONS_EDITOR_DIFFICULTY_SITUATIONALRADIOS.Name = "OPTIONS_EDITOR_DIFFICULTY_SITUATIONALRADIOS"
        Me.OPTIONS_EDITOR_DIFFICULTY_SITUATIONALRADIOS.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_SITUATIONALRADIOS.TabIndex = 9965
        Me.OPTIONS_EDITOR_DIFFICULTY_SITUATIONALRADIOS.Text = "Situational radio cues"
        '
        'OPTIONS_EDITOR_DIFFICULTY_EASYRADIOS
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYRADIOS.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYRADIOS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYRADIOS.Location = New System.Drawing.Point(6, 454)
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYRADIOS.Name = "OPTIONS_EDITOR_DIFFICULTY_EASYRADIOS"
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYRADIOS.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYRADIOS.TabIndex = 9964
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYRADIOS.Text = "Easy radio communications"
        '
        'OPTIONS_EDITOR_DIFFICULTY_UNREST_SATNAV
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_UNREST_SATNAV.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_UNREST_SATNAV.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_UNREST_SATNAV.Location = New System.Drawing.Point(6, 429)
        Me.OPTIONS_EDITOR_DIFFICULTY_UNREST_SATNAV.Name = "OPTIONS_EDITOR_DIFFICULTY_UNREST_SATNAV"
        Me.OPTIONS_EDITOR_DIFFICULTY_UNREST_SATNAV.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_UNREST_SATNAV.TabIndex = 9963
        Me.OPTIONS_EDITOR_DIFFICULTY_UNREST_SATNAV.Text = "Unrestricted satellite navigation"
        '
        'OPTIONS_EDITOR_DIFFICULTY_GLOBAL_HEADER
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBAL_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBAL_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBAL_HEADER.Location = New System.Drawing.Point(0, 0)
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBAL_HEADER.Name = "OPTIONS_EDITOR_DIFFICULTY_GLOBAL_HEADER"
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBAL_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBAL_HEADER.TabIndex = 9981
        Me.OPTIONS_EDITOR_DIFFICULTY_GLOBAL_HEADER.Text = "Global difficulty options"
        '
        'OPTIONS_EDITOR_DIFFICULTY_PLAYER_HEADER
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_HEADER.Location = New System.Drawing.Point(0, 85)
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_HEADER.Name = "OPTIONS_EDITOR_DIFFICULTY_PLAYER_HEADER"
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_HEADER.TabIndex = 9977
        Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_HEADER.Text = "Player difficulty options"
        '
        'OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_HEADER
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_HEADER.Location = New System.Drawing.Point(0, 170)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_HEADER.Name = "OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_HEADER"
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_HEADER.TabIndex = 9979
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_HEADER.Text = "Flight model difficulty options"
        '
        'OPTIONS_EDITOR_DIFFICULTY_ARMAMENT_HEADER
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_ARMAMENT_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_ARMAMENT_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_DIFFICULTY_ARMAMENT_HEADER.Location = New System.Drawing.Point(0, 324)
        Me.OPTIONS_EDITOR_DIFFICULTY_ARMAMENT_HEADER.Name = "OPTIONS_EDITOR_DIFFICULTY_ARMAMENT_HEADER"
        Me.OPTIONS_EDITOR_DIFFICULTY_ARMAMENT_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_DIFFICULTY_ARMAMENT_HEADER.TabIndex = 9978
        Me.OPTIONS_EDITOR_DIFFICULTY_ARMAMENT_HEADER.Text = "Armament difficulty options"
        '
        'OPTIONS_EDITOR_DIFFICULTY_RADIO_HEADER
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIO_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIO_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIO_HEADER.Location = New System.Drawing.Point(0, 409)
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIO_HEADER.Name = "OPTIONS_EDITOR_DIFFICULTY_RADIO_HEADER"
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIO_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIO_HEADER.TabIndex = 9980
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIO_HEADER.Text = "Radio / Navigation difficulty options"
        '
        'TAB_CONTROL_OPTIONS_SOUND
        '
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.APP_SETTINGS_SPU_TEST)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_VCOMMS_HEADER)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_PLAYER_HEADER)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_INTERNAL_HEADER)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_HEADER)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_GUIMSN_HEADER)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_MASTER_HEADER)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_UI_VALUE)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_MUSIC_VALUE)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_MICMODE_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_TURNSERVERS_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_VOICECOMMS_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_HELMETINT_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_AFTERBURNERS_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_BREATHING_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_SWITCHES_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_COCKPIT_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_UI_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_MENU_MUSIC_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_MUTE_MASTER_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_MASTER_LABEL)
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.OPTIONS_EDITOR_AUDIO_MASTER_VALUE)
        Me.TAB_CONTROL_OPTIONS_SOUND.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_SOUND.Name = "TAB_CONTROL_OPTIONS_SOUND"
        Me.TAB_CONTROL_OPTIONS_SOUND.Size = New System.Drawing.Size(807, 585)
        Me.TAB_CONTROL_OPTIONS_SOUND.TabIndex = 5
        Me.TAB_CONTROL_OPTIONS_SOUND.Text = "Audio"
        '
        'APP_SETTINGS_SPU_TEST
        '
        Me.APP_SETTINGS_SPU_TEST.FormattingEnabled = True
        Me.APP_SETTINGS_SPU_TEST.Location = New System.Drawing.Point(400, 45)
        Me.APP_SETTINGS_SPU_TEST.Name = "APP_SETTINGS_SPU_TEST"
        Me.APP_SETTINGS_SPU_TEST.Size = New System.Drawing.Size(250, 24)
        Me.APP_SETTINGS_SPU_TEST.TabIndex = 9982
        Me.APP_SETTINGS_SPU_TEST.Visible = False
        '
        'OPTIONS_EDITOR_AUDIO_VCOMMS_HEADER
        '
        Me.OPTIONS_EDITOR_AUDIO_VCOMMS_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_VCOMMS_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_AUDIO_VCOMMS_HEADER.Location = New System.Drawing.Point(0, 450)
        Me.OPTIONS_EDITOR_AUDIO_VCOMMS_HEADER.Name = "OPTIONS_EDITOR_AUDIO_VCOMMS_HEADER"
        Me.OPTIONS_EDITOR_AUDIO_VCOMMS_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_AUDIO_VCOMMS_HEADER.TabIndex = 9981
        Me.OPTIONS_EDITOR_AUDIO_VCOMMS_HEADER.Text = "Player voice chat options"
        '
        'OPTIONS_EDITOR_AUDIO_PLAYER_HEADER
        '
        Me.OPTIONS_EDITOR_AUDIO_PLAYER_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_PLAYER_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_AUDIO_PLAYER_HEADER.Location = New System.Drawing.Point(0, 320)
        Me.OPTIONS_EDITOR_AUDIO_PLAYER_HEADER.Name = "OPTIONS_EDITOR_AUDIO_PLAYER_HEADER"
        Me.OPTIONS_EDITOR_AUDIO_PLAYER_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_AUDIO_PLAYER_HEADER.TabIndex = 9980
        Me.OPTIONS_EDITOR_AUDIO_PLAYER_HEADER.Text = "Player audio effects and options"
        '
        'OPTIONS_EDITOR_AUDIO_INTERNAL_HEADER
        '
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_HEADER.Location = New System.Drawing.Point(0, 215)
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_HEADER.Name = "OPTIONS_EDITOR_AUDIO_INTERNAL_HEADER"
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_HEADER.TabIndex = 9979
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_HEADER.Text = "Internal environment volume control"
        '
        'OPTIONS_EDITOR_AUDIO_EXTERNAL_HEADER
        '
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_HEADER.Location = New System.Drawing.Point(0, 160)
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_HEADER.Name = "OPTIONS_EDITOR_AUDIO_EXTERNAL_HEADER"
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_HEADER.TabIndex = 9978
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_HEADER.Text = "External environment volume control"
        '
        'OPTIONS_EDITOR_AUDIO_GUIMSN_HEADER
        '
        Me.OPTIONS_EDITOR_AUDIO_GUIMSN_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_GUIMSN_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_AUDIO_GUIMSN_HEADER.Location = New System.Drawing.Point(0, 80)
        Me.OPTIONS_EDITOR_AUDIO_GUIMSN_HEADER.Name = "OPTIONS_EDITOR_AUDIO_GUIMSN_HEADER"
        Me.OPTIONS_EDITOR_AUDIO_GUIMSN_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_AUDIO_GUIMSN_HEADER.TabIndex = 9977
        Me.OPTIONS_EDITOR_AUDIO_GUIMSN_HEADER.Text = "GUI and mission editor volume"
        '
        'OPTIONS_EDITOR_AUDIO_MASTER_HEADER
        '
        Me.OPTIONS_EDITOR_AUDIO_MASTER_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_MASTER_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_HEADER.Location = New System.Drawing.Point(0, 0)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_HEADER.Name = "OPTIONS_EDITOR_AUDIO_MASTER_HEADER"
        Me.OPTIONS_EDITOR_AUDIO_MASTER_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_HEADER.TabIndex = 9976
        Me.OPTIONS_EDITOR_AUDIO_MASTER_HEADER.Text = "Master volume control"
        '
        'OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE
        '
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE.Location = New System.Drawing.Point(565, 285)
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE.Name = "OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE"
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE.Size = New System.Drawing.Size(150, 22)
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE.TabIndex = 9975
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE
        '
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE.Location = New System.Drawing.Point(565, 260)
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE.Name = "OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE"
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE.Size = New System.Drawing.Size(150, 22)
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE.TabIndex = 9974
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE
        '
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE.Location = New System.Drawing.Point(565, 235)
    End Sub

End Class
