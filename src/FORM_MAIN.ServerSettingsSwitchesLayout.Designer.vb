Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart84()
        '
        'SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Location = New System.Drawing.Point(1020, 450)
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Name = "SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH"
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.TabIndex = 4937
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH, "Shows Events in Chat window : Ejections")
        Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Location = New System.Drawing.Point(1020, 425)
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Name = "SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH"
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.TabIndex = 4936
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH, "Shows Events in Chat window : Role Changes")
        Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_STTINGS_SERV_PUBL_SWITCH
        '
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.IsDerivedStyle = True
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.Location = New System.Drawing.Point(230, 400)
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.Name = "SERVER_STTINGS_SERV_PUBL_SWITCH"
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.Switched = False
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.TabIndex = 4917
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_STTINGS_SERV_PUBL_SWITCH, "Makes the server visible to public")
        Me.SERVER_STTINGS_SERV_PUBL_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_RADIO_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.Location = New System.Drawing.Point(630, 450)
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.Name = "SERVER_SETTINGS_SERV_RADIO_SWITCH"
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.TabIndex = 4923
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_RADIO_SWITCH, "Allows Dynamic Radios")
        Me.SERVER_SETTINGS_SERV_RADIO_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_TRIAL_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.Location = New System.Drawing.Point(630, 425)
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.Name = "SERVER_SETTINGS_SERV_TRIAL_SWITCH"
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.TabIndex = 4922
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH, "Allows Trial Only clients")
        Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_PURECL_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.Location = New System.Drawing.Point(230, 550)
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.Name = "SERVER_SETTINGS_SERV_PURECL_SWITCH"
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.TabIndex = 4931
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_PURECL_SWITCH, "Requires Clients to have Pure (unmodded installs)")
        Me.SERVER_SETTINGS_SERV_PURECL_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_PUREMD_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.Location = New System.Drawing.Point(230, 575)
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.Name = "SERVER_SETTINGS_SERV_PUREMD_SWITCH"
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.TabIndex = 4932
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH, "Requires Clients to have Pure (unmodded models)")
        Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_PURESC_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.Location = New System.Drawing.Point(230, 625)
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.Name = "SERVER_SETTINGS_SERV_PURESC_SWITCH"
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.TabIndex = 4934
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_PURESC_SWITCH, "Requires Clients to have Pure (unmodded scripts)")
        Me.SERVER_SETTINGS_SERV_PURESC_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_VOICE_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.Location = New System.Drawing.Point(230, 425)
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.Name = "SERVER_SETTINGS_SERV_VOICE_SWITCH"
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.TabIndex = 4930
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_VOICE_SWITCH, "Enables ED's Voice Chat")
        Me.SERVER_SETTINGS_SERV_VOICE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_LIVERY_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.Location = New System.Drawing.Point(630, 550)
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.Name = "SERVER_SETTINGS_SERV_LIVERY_SWITCH"
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.TabIndex = 4927
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH, "Allows changing aircraft livery")
        Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Location = New System.Drawing.Point(630, 600)
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Name = "SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH"
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.TabIndex = 4929
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH, "Server can take screenshots of clients")
        Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_MSNLOOP_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Location = New System.Drawing.Point(230, 500)
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Name = "SERVER_SETTINGS_SERV_MSNLOOP_SWITCH"
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.TabIndex = 4920
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH, "Loops the mission list")
        Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Location = New System.Drawing.Point(630, 475)
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Name = "SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH"
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.TabIndex = 4924
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH, "Allows Sensors Export")
        Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Location = New System.Drawing.Point(230, 450)
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Name = "SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH"
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.TabIndex = 4918
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH, "Pauses the mission on server load")
        Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Location = New System.Drawing.Point(630, 500)
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Name = "SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH"
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.TabIndex = 4925
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH, "Allows Object Export")
        Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Location = New System.Drawing.Point(630, 525)
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Name = "SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH"
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.TabIndex = 4926
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH, "Allows Ownship Export")
        Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_TAIL_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.Location = New System.Drawing.Point(630, 575)
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.Name = "SERVER_SETTINGS_SERV_TAIL_SWITCH"
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.TabIndex = 4928
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_TAIL_SWITCH, "Allows changing aircraft tail code")
        Me.SERVER_SETTINGS_SERV_TAIL_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_SERV_PURETX_SWITCH
        '
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.Location = New System.Drawing.Point(230, 600)
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.Name = "SERVER_SETTINGS_SERV_PURETX_SWITCH"
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.Switched = False
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.TabIndex = 4933
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_SERV_PURETX_SWITCH, "Requires Clients to have Pure (unmodded textures)")
        Me.SERVER_SETTINGS_SERV_PURETX_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH
        '
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Location = New System.Drawing.Point(740, 290)
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Name = "SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH"
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Switched = False
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.TabIndex = 4913
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH, "Enables WebGUI Mode (No Render Windows)")
        Me.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH
        '
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Checked
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Location = New System.Drawing.Point(295, 340)
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Name = "SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH"
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Switched = True
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.TabIndex = 4912
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH, "Enables VR Rendering Window")
        Me.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH
        '
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Location = New System.Drawing.Point(740, 315)
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Name = "SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH"
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Switched = False
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.TabIndex = 4915
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH, "Enables the use of separate write folder for /Saved Games/")
        Me.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH
        '
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Checked
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.IsDerivedStyle = True
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Location = New System.Drawing.Point(295, 315)
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Name = "SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH"
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Switched = True
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.TabIndex = 4911
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.ThemeAuthor = "Narwin"
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH, "Enables 3D Rendering Window")
        Me.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SERVER_SETTINGS_DEDSERV_STD_SWITCH
        '
        Me.SERVER_SETTINGS_DEDSERV_STD_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SERVER_SETTINGS_DEDSERV_STD_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SERVER_SETTINGS_DEDSERV_STD_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_STD_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SERVER_SETTINGS_DEDSERV_STD_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Checked
        Me.SERVER_SETTINGS_DEDSERV_STD_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
