Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart79()
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Location = New System.Drawing.Point(251, 96)
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.TabIndex = 5100
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH, "Enables Nearest AC (F5) Extenal View")
        Me.OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH
        '
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.Location = New System.Drawing.Point(251, 71)
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.Name = "OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH"
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.TabIndex = 5099
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH, "Enables TrackIR/HeadTracking in External Views")
        Me.OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Location = New System.Drawing.Point(251, 46)
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.TabIndex = 5098
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH, "Enables Spectator's External Views")
        Me.OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH
        '
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Location = New System.Drawing.Point(251, 21)
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Name = "OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH"
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.TabIndex = 5097
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH, "Enables Player's External Views")
        Me.OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VIEWS_EXTVIEWS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEWS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEWS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEWS_LABEL.Location = New System.Drawing.Point(6, 21)
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEWS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_EXTVIEWS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEWS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEWS_LABEL.TabIndex = 9954
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEWS_LABEL.Text = "Allow player external views"
        '
        'OPTIONS_EDITOR_VIEWS_SPECEXTVIEWS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_SPECEXTVIEWS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_SPECEXTVIEWS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_SPECEXTVIEWS_LABEL.Location = New System.Drawing.Point(6, 46)
        Me.OPTIONS_EDITOR_VIEWS_SPECEXTVIEWS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_SPECEXTVIEWS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_SPECEXTVIEWS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_SPECEXTVIEWS_LABEL.TabIndex = 9955
        Me.OPTIONS_EDITOR_VIEWS_SPECEXTVIEWS_LABEL.Text = "Allow spectator external views"
        '
        'OPTIONS_EDITOR_VIEWS_TRACKEXTVIEWS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_TRACKEXTVIEWS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_TRACKEXTVIEWS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_TRACKEXTVIEWS_LABEL.Location = New System.Drawing.Point(6, 71)
        Me.OPTIONS_EDITOR_VIEWS_TRACKEXTVIEWS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_TRACKEXTVIEWS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_TRACKEXTVIEWS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_TRACKEXTVIEWS_LABEL.TabIndex = 9956
        Me.OPTIONS_EDITOR_VIEWS_TRACKEXTVIEWS_LABEL.Text = "Allow head tracking in external views"
        '
        'OPTIONS_EDITOR_VIEWS_F05EXTVIEWS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_F05EXTVIEWS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_F05EXTVIEWS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_F05EXTVIEWS_LABEL.Location = New System.Drawing.Point(6, 96)
        Me.OPTIONS_EDITOR_VIEWS_F05EXTVIEWS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_F05EXTVIEWS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_F05EXTVIEWS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_F05EXTVIEWS_LABEL.TabIndex = 9957
        Me.OPTIONS_EDITOR_VIEWS_F05EXTVIEWS_LABEL.Text = "Allow nearest AC (F5) external view"
        '
        'OPTIONS_EDITOR_VIEWS_F10EXTVIEWS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_F10EXTVIEWS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_F10EXTVIEWS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_F10EXTVIEWS_LABEL.Location = New System.Drawing.Point(6, 121)
        Me.OPTIONS_EDITOR_VIEWS_F10EXTVIEWS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_F10EXTVIEWS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_F10EXTVIEWS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_F10EXTVIEWS_LABEL.TabIndex = 9958
        Me.OPTIONS_EDITOR_VIEWS_F10EXTVIEWS_LABEL.Text = "Allow theater (F10) view"
        '
        'OPTIONS_EDITOR_VIEWS_F11EXTVIEWS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_F11EXTVIEWS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_F11EXTVIEWS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_F11EXTVIEWS_LABEL.Location = New System.Drawing.Point(6, 146)
        Me.OPTIONS_EDITOR_VIEWS_F11EXTVIEWS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_F11EXTVIEWS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_F11EXTVIEWS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_F11EXTVIEWS_LABEL.TabIndex = 9959
        Me.OPTIONS_EDITOR_VIEWS_F11EXTVIEWS_LABEL.Text = "Allow airport / free (F11) view"
        '
        'OPTIONS_EDITOR_VIEWS_EXTVIEW_EFFECTS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEW_EFFECTS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEW_EFFECTS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEW_EFFECTS_LABEL.Location = New System.Drawing.Point(6, 171)
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEW_EFFECTS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_EXTVIEW_EFFECTS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEW_EFFECTS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEW_EFFECTS_LABEL.TabIndex = 9960
        Me.OPTIONS_EDITOR_VIEWS_EXTVIEW_EFFECTS_LABEL.Text = "Aircraft external (F2) effects"
        '
        'OPTIONS_EDITOR_VIEWS_SHOWPILOT_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_SHOWPILOT_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_SHOWPILOT_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_SHOWPILOT_LABEL.Location = New System.Drawing.Point(6, 228)
        Me.OPTIONS_EDITOR_VIEWS_SHOWPILOT_LABEL.Name = "OPTIONS_EDITOR_VIEWS_SHOWPILOT_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_SHOWPILOT_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_SHOWPILOT_LABEL.TabIndex = 9961
        Me.OPTIONS_EDITOR_VIEWS_SHOWPILOT_LABEL.Text = "Show pilot body"
        '
        'OPTIONS_EDITOR_VIEWS_SHOWSTICK_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_SHOWSTICK_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_SHOWSTICK_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_SHOWSTICK_LABEL.Location = New System.Drawing.Point(6, 253)
        Me.OPTIONS_EDITOR_VIEWS_SHOWSTICK_LABEL.Name = "OPTIONS_EDITOR_VIEWS_SHOWSTICK_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_SHOWSTICK_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_SHOWSTICK_LABEL.TabIndex = 9962
        Me.OPTIONS_EDITOR_VIEWS_SHOWSTICK_LABEL.Text = "Show flight control stick"
        '
        'OPTIONS_EDITOR_VIEWS_HEADMOVEMENT_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_HEADMOVEMENT_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_HEADMOVEMENT_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_HEADMOVEMENT_LABEL.Location = New System.Drawing.Point(6, 278)
        Me.OPTIONS_EDITOR_VIEWS_HEADMOVEMENT_LABEL.Name = "OPTIONS_EDITOR_VIEWS_HEADMOVEMENT_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_HEADMOVEMENT_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_HEADMOVEMENT_LABEL.TabIndex = 9963
        Me.OPTIONS_EDITOR_VIEWS_HEADMOVEMENT_LABEL.Text = "Enable g-forces head movement"
        '
        'OPTIONS_EDITOR_VIEWS_PLYPADLOCK_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_PLYPADLOCK_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_PLYPADLOCK_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_PLYPADLOCK_LABEL.Location = New System.Drawing.Point(6, 303)
        Me.OPTIONS_EDITOR_VIEWS_PLYPADLOCK_LABEL.Name = "OPTIONS_EDITOR_VIEWS_PLYPADLOCK_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_PLYPADLOCK_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_PLYPADLOCK_LABEL.TabIndex = 9964
        Me.OPTIONS_EDITOR_VIEWS_PLYPADLOCK_LABEL.Text = "Enable player padlock"
        '
        'OPTIONS_EDITOR_VIEWS_PLYSNAPVIEWS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_PLYSNAPVIEWS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_PLYSNAPVIEWS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_PLYSNAPVIEWS_LABEL.Location = New System.Drawing.Point(6, 328)
        Me.OPTIONS_EDITOR_VIEWS_PLYSNAPVIEWS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_PLYSNAPVIEWS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_PLYSNAPVIEWS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_PLYSNAPVIEWS_LABEL.TabIndex = 9965
        Me.OPTIONS_EDITOR_VIEWS_PLYSNAPVIEWS_LABEL.Text = "Enable player snap views"
        '
        'OPTIONS_EDITOR_VIEWS_PLYRECON_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_PLYRECON_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_PLYRECON_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_PLYRECON_LABEL.Location = New System.Drawing.Point(6, 353)
        Me.OPTIONS_EDITOR_VIEWS_PLYRECON_LABEL.Name = "OPTIONS_EDITOR_VIEWS_PLYRECON_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_PLYRECON_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_PLYRECON_LABEL.TabIndex = 9966
        Me.OPTIONS_EDITOR_VIEWS_PLYRECON_LABEL.Text = "Enable player recon mode"
        '
        'OPTIONS_EDITOR_VIEWS_FCSMINIHUD_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_FCSMINIHUD_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_FCSMINIHUD_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_FCSMINIHUD_LABEL.Location = New System.Drawing.Point(6, 378)
        Me.OPTIONS_EDITOR_VIEWS_FCSMINIHUD_LABEL.Name = "OPTIONS_EDITOR_VIEWS_FCSMINIHUD_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_FCSMINIHUD_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_FCSMINIHUD_LABEL.TabIndex = 9967
        Me.OPTIONS_EDITOR_VIEWS_FCSMINIHUD_LABEL.Text = "Enable mini hud HMD (for FCS)"
        '
        'OPTIONS_EDITOR_VIEWS_TACTMAP_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_TACTMAP_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_TACTMAP_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_TACTMAP_LABEL.Location = New System.Drawing.Point(6, 440)
        Me.OPTIONS_EDITOR_VIEWS_TACTMAP_LABEL.Name = "OPTIONS_EDITOR_VIEWS_TACTMAP_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_TACTMAP_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_TACTMAP_LABEL.TabIndex = 9968
        Me.OPTIONS_EDITOR_VIEWS_TACTMAP_LABEL.Text = "Enable tactical map overlay"
        '
        'OPTIONS_EDITOR_VIEWS_COMPASSTAPE_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_COMPASSTAPE_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_COMPASSTAPE_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_COMPASSTAPE_LABEL.Location = New System.Drawing.Point(6, 465)
        Me.OPTIONS_EDITOR_VIEWS_COMPASSTAPE_LABEL.Name = "OPTIONS_EDITOR_VIEWS_COMPASSTAPE_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_COMPASSTAPE_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_COMPASSTAPE_LABEL.TabIndex = 9969
        Me.OPTIONS_EDITOR_VIEWS_COMPASSTAPE_LABEL.Text = "Enable compass tape overlay"
        '
        'OPTIONS_EDITOR_VIEWS_AIRCRAFTMODE_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_AIRCRAFTMODE_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_AIRCRAFTMODE_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_AIRCRAFTMODE_LABEL.Location = New System.Drawing.Point(6, 490)
        Me.OPTIONS_EDITOR_VIEWS_AIRCRAFTMODE_LABEL.Name = "OPTIONS_EDITOR_VIEWS_AIRCRAFTMODE_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_AIRCRAFTMODE_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_AIRCRAFTMODE_LABEL.TabIndex = 9970
        Me.OPTIONS_EDITOR_VIEWS_AIRCRAFTMODE_LABEL.Text = "Enable aircraft mode overlay"
        '
        'OPTIONS_EDITOR_VIEWS_CHATWINDOW_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_CHATWINDOW_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_CHATWINDOW_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_CHATWINDOW_LABEL.Location = New System.Drawing.Point(412, 21)
        Me.OPTIONS_EDITOR_VIEWS_CHATWINDOW_LABEL.Name = "OPTIONS_EDITOR_VIEWS_CHATWINDOW_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_CHATWINDOW_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_CHATWINDOW_LABEL.TabIndex = 9971
        Me.OPTIONS_EDITOR_VIEWS_CHATWINDOW_LABEL.Text = "Enable chat window at mission start"
        '
        'OPTIONS_EDITOR_VIEWS_CONTROLS_INDICATOR_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_CONTROLS_INDICATOR_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_CONTROLS_INDICATOR_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_CONTROLS_INDICATOR_LABEL.Location = New System.Drawing.Point(412, 46)
        Me.OPTIONS_EDITOR_VIEWS_CONTROLS_INDICATOR_LABEL.Name = "OPTIONS_EDITOR_VIEWS_CONTROLS_INDICATOR_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_CONTROLS_INDICATOR_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_CONTROLS_INDICATOR_LABEL.TabIndex = 9972
        Me.OPTIONS_EDITOR_VIEWS_CONTROLS_INDICATOR_LABEL.Text = "Enable controls indicator window"
        '
        'OPTIONS_EDITOR_VIEWS_BDA_WINDOW_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_BDA_WINDOW_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_BDA_WINDOW_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_BDA_WINDOW_LABEL.Location = New System.Drawing.Point(412, 71)
        Me.OPTIONS_EDITOR_VIEWS_BDA_WINDOW_LABEL.Name = "OPTIONS_EDITOR_VIEWS_BDA_WINDOW_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_BDA_WINDOW_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_BDA_WINDOW_LABEL.TabIndex = 9973
        Me.OPTIONS_EDITOR_VIEWS_BDA_WINDOW_LABEL.Text = "Enable battle damage assesment window"
        '
        'OPTIONS_EDITOR_VIEWS_CPT_STATUSBAR_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_CPT_STATUSBAR_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_CPT_STATUSBAR_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_CPT_STATUSBAR_LABEL.Location = New System.Drawing.Point(412, 96)
        Me.OPTIONS_EDITOR_VIEWS_CPT_STATUSBAR_LABEL.Name = "OPTIONS_EDITOR_VIEWS_CPT_STATUSBAR_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_CPT_STATUSBAR_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_CPT_STATUSBAR_LABEL.TabIndex = 9974
        Me.OPTIONS_EDITOR_VIEWS_CPT_STATUSBAR_LABEL.Text = "Enable status bar in cockpit"
        '
        'OPTIONS_EDITOR_VIEWS_TOOLTIPS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_TOOLTIPS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_TOOLTIPS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_TOOLTIPS_LABEL.Location = New System.Drawing.Point(412, 121)
        Me.OPTIONS_EDITOR_VIEWS_TOOLTIPS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_TOOLTIPS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_TOOLTIPS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_TOOLTIPS_LABEL.TabIndex = 9975
        Me.OPTIONS_EDITOR_VIEWS_TOOLTIPS_LABEL.Text = "Enable tool tip overlays in cockpit"
        '
        'OPTIONS_EDITOR_VIEWS_AVIONICSLANG_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_AVIONICSLANG_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_AVIONICSLANG_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_AVIONICSLANG_LABEL.Location = New System.Drawing.Point(412, 146)
        Me.OPTIONS_EDITOR_VIEWS_AVIONICSLANG_LABEL.Name = "OPTIONS_EDITOR_VIEWS_AVIONICSLANG_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_AVIONICSLANG_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_AVIONICSLANG_LABEL.TabIndex = 9976
        Me.OPTIONS_EDITOR_VIEWS_AVIONICSLANG_LABEL.Text = "Cockpit avionics language"
        '
        'OPTIONS_EDITOR_VIEWS_SIMUNITS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_SIMUNITS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_SIMUNITS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_SIMUNITS_LABEL.Location = New System.Drawing.Point(412, 171)
        Me.OPTIONS_EDITOR_VIEWS_SIMUNITS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_SIMUNITS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_SIMUNITS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_SIMUNITS_LABEL.TabIndex = 9977
        Me.OPTIONS_EDITOR_VIEWS_SIMUNITS_LABEL.Text = "Simulation unit labels"
        '
        'OPTIONS_EDITOR_VIEWS_USERLABELS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_USERLABELS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_USERLABELS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_USERLABELS_LABEL.Location = New System.Drawing.Point(412, 228)
        Me.OPTIONS_EDITOR_VIEWS_USERLABELS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_USERLABELS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_USERLABELS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_USERLABELS_LABEL.TabIndex = 9978
        Me.OPTIONS_EDITOR_VIEWS_USERLABELS_LABEL.Text = "Enable user labels in mission editor"
        '
        'OPTIONS_EDITOR_VIEWS_F10FILTER_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_F10FILTER_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_F10FILTER_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_F10FILTER_LABEL.Location = New System.Drawing.Point(412, 253)
        Me.OPTIONS_EDITOR_VIEWS_F10FILTER_LABEL.Name = "OPTIONS_EDITOR_VIEWS_F10FILTER_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_F10FILTER_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_F10FILTER_LABEL.TabIndex = 9979
        Me.OPTIONS_EDITOR_VIEWS_F10FILTER_LABEL.Text = "Theater (F10) view filter options"
        '
        'OPTIONS_EDITOR_VIEWS_F10ICONS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_F10ICONS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_F10ICONS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_F10ICONS_LABEL.Location = New System.Drawing.Point(412, 278)
        Me.OPTIONS_EDITOR_VIEWS_F10ICONS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_F10ICONS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_F10ICONS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_F10ICONS_LABEL.TabIndex = 9980
        Me.OPTIONS_EDITOR_VIEWS_F10ICONS_LABEL.Text = "Theater (F10) view icon style"
        '
        'OPTIONS_EDITOR_VIEWS_F10COORDINATES_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_F10COORDINATES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_F10COORDINATES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_F10COORDINATES_LABEL.Location = New System.Drawing.Point(412, 303)
        Me.OPTIONS_EDITOR_VIEWS_F10COORDINATES_LABEL.Name = "OPTIONS_EDITOR_VIEWS_F10COORDINATES_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_F10COORDINATES_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_F10COORDINATES_LABEL.TabIndex = 9981
        Me.OPTIONS_EDITOR_VIEWS_F10COORDINATES_LABEL.Text = "Theater (f10) view coordinates format"
        '
        'OPTIONS_EDITOR_VIEWS_F10MEASUREMENTS_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_F10MEASUREMENTS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_F10MEASUREMENTS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_F10MEASUREMENTS_LABEL.Location = New System.Drawing.Point(412, 328)
        Me.OPTIONS_EDITOR_VIEWS_F10MEASUREMENTS_LABEL.Name = "OPTIONS_EDITOR_VIEWS_F10MEASUREMENTS_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_F10MEASUREMENTS_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_F10MEASUREMENTS_LABEL.TabIndex = 9982
        Me.OPTIONS_EDITOR_VIEWS_F10MEASUREMENTS_LABEL.Text = "Theater (F10) view measurement units"
        '
        'OPTIONS_EDITOR_VIEWS_ENCHANCED_SPOTTING_LABEL
        '
        Me.OPTIONS_EDITOR_VIEWS_ENCHANCED_SPOTTING_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_ENCHANCED_SPOTTING_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VIEWS_ENCHANCED_SPOTTING_LABEL.Location = New System.Drawing.Point(412, 440)
        Me.OPTIONS_EDITOR_VIEWS_ENCHANCED_SPOTTING_LABEL.Name = "OPTIONS_EDITOR_VIEWS_ENCHANCED_SPOTTING_LABEL"
        Me.OPTIONS_EDITOR_VIEWS_ENCHANCED_SPOTTING_LABEL.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_VIEWS_ENCHANCED_SPOTTING_LABEL.TabIndex = 9983
        Me.OPTIONS_EDITOR_VIEWS_ENCHANCED_SPOTTING_LABEL.Text = "Enable enhanced spotting system"
        '
        'OPTIONS_EDITOR_VIEWS_INTCAMERAS_HEADER
        '
        Me.OPTIONS_EDITOR_VIEWS_INTCAMERAS_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_INTCAMERAS_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_VIEWS_INTCAMERAS_HEADER.Location = New System.Drawing.Point(0, 207)
        Me.OPTIONS_EDITOR_VIEWS_INTCAMERAS_HEADER.Name = "OPTIONS_EDITOR_VIEWS_INTCAMERAS_HEADER"
        Me.OPTIONS_EDITOR_VIEWS_INTCAMERAS_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_VIEWS_INTCAMERAS_HEADER.TabIndex = 9985
        Me.OPTIONS_EDITOR_VIEWS_INTCAMERAS_HEADER.Text = "Internal camera / view options"
        '
        'OPTIONS_EDITOR_VIEWS_EXTCAMERAS_HEADER
        '
        Me.OPTIONS_EDITOR_VIEWS_EXTCAMERAS_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VIEWS_EXTCAMERAS_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_VIEWS_EXTCAMERAS_HEADER.Location = New System.Drawing.Point(0, 0)
        Me.OPTIONS_EDITOR_VIEWS_EXTCAMERAS_HEADER.Name = "OPTIONS_EDITOR_VIEWS_EXTCAMERAS_HEADER"
        Me.OPTIONS_EDITOR_VIEWS_EXTCAMERAS_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_VIEWS_EXTCAMERAS_HEADER.TabIndex = 9984
        Me.OPTIONS_EDITOR_VIEWS_EXTCAMERAS_HEADER.Text = "External camera / view options"
        '
        'TAB_CONTROL_OPTIONS_DIFFICULTY
        '
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_OVERRIDE_MSN_SETTINGS)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_RANDOM_FAILURES)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_IMMORTALITY)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_RESPAWNS)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GFORCES)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_WAKETURBULENCE)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_AUTOTRIM)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GAMEMODE)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_FUEL)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_WEAPONS)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDRADIOS)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_SITUATIONALRADIOS)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_EASYRADIOS)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_UNREST_SATNAV)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_GLOBAL_HEADER)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_PLAYER_HEADER)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_HEADER)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_ARMAMENT_HEADER)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.OPTIONS_EDITOR_DIFFICULTY_RADIO_HEADER)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Name = "TAB_CONTROL_OPTIONS_DIFFICULTY"
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Size = New System.Drawing.Size(807, 585)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.TabIndex = 6
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Text = "Difficulty"
        '
        'OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.Location = New System.Drawing.Point(267, 290)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.TabIndex = 9982
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH, "Enables Flight Model Automatic G-Warmup (Only for Air Starts)")
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM.Location = New System.Drawing.Point(6, 290)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM.Name = "OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM"
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM.Size = New System.Drawing.Size(290, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM.TabIndex = 9983
        Me.OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM.Text = "Flight model auto G-warmup"
        '
        'OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.Location = New System.Drawing.Point(267, 504)
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.TabIndex = 5144
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH, "Enables Allied Flight Radio Reports")
        Me.OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Location = New System.Drawing.Point(267, 479)
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.TabIndex = 5142
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH, "Enables Situational Radio Cues")
        Me.OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Location = New System.Drawing.Point(267, 454)
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.TabIndex = 5140
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH, "Enables Easy Comms")
        Me.OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Location = New System.Drawing.Point(267, 429)
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Name = "OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH"
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.TabIndex = 5138
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH, "Enables Unrestricted Satellite Navigation")
        Me.OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH
        '
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
    End Sub

End Class
