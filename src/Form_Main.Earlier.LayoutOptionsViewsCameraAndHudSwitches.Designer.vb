Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart50()
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.Size = New System.Drawing.Size(110, 22)
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.TabIndex = 5135
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_CAMERA_THEATERFILTER, "Sets Avionics Language")
        '
        'MetroSetSwitch_CAMERA_MAPDRAW
        '
        Me.MetroSetSwitch_CAMERA_MAPDRAW.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_MAPDRAW.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_MAPDRAW.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_MAPDRAW.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_MAPDRAW.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_MAPDRAW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_MAPDRAW.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_MAPDRAW.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_MAPDRAW.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_MAPDRAW.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_MAPDRAW.Location = New System.Drawing.Point(674, 228)
        Me.MetroSetSwitch_CAMERA_MAPDRAW.Name = "MetroSetSwitch_CAMERA_MAPDRAW"
        Me.MetroSetSwitch_CAMERA_MAPDRAW.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_MAPDRAW.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_MAPDRAW.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_MAPDRAW.Switched = False
        Me.MetroSetSwitch_CAMERA_MAPDRAW.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_MAPDRAW.TabIndex = 5134
        Me.MetroSetSwitch_CAMERA_MAPDRAW.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_MAPDRAW.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_MAPDRAW, "Enables Pilot Body Rendering in Cockpit View")
        Me.MetroSetSwitch_CAMERA_MAPDRAW.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_CAMERA_MAPDRAW
        '
        Me.MetroSetLabel_CAMERA_MAPDRAW.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_MAPDRAW.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_MAPDRAW.Location = New System.Drawing.Point(414, 229)
        Me.MetroSetLabel_CAMERA_MAPDRAW.Name = "MetroSetLabel_CAMERA_MAPDRAW"
        Me.MetroSetLabel_CAMERA_MAPDRAW.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_MAPDRAW.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_MAPDRAW.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_MAPDRAW.TabIndex = 5133
        Me.MetroSetLabel_CAMERA_MAPDRAW.Text = "Enable User Labels in Mission Editor"
        Me.MetroSetLabel_CAMERA_MAPDRAW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_MAPDRAW.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_MAPDRAW.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_MAPVIEW
        '
        Me.MetroSetLabel_CAMERA_MAPVIEW.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_CAMERA_MAPVIEW.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_MAPVIEW.Location = New System.Drawing.Point(407, 207)
        Me.MetroSetLabel_CAMERA_MAPVIEW.Name = "MetroSetLabel_CAMERA_MAPVIEW"
        Me.MetroSetLabel_CAMERA_MAPVIEW.Size = New System.Drawing.Size(324, 18)
        Me.MetroSetLabel_CAMERA_MAPVIEW.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_MAPVIEW.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_MAPVIEW.TabIndex = 5132
        Me.MetroSetLabel_CAMERA_MAPVIEW.Text = "Theater View Options"
        Me.MetroSetLabel_CAMERA_MAPVIEW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_MAPVIEW.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_MAPVIEW.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_CAMERA_PILOTPADLOCK
        '
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.Location = New System.Drawing.Point(251, 303)
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.Name = "MetroSetSwitch_CAMERA_PILOTPADLOCK"
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.Switched = False
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.TabIndex = 5131
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_PILOTPADLOCK, "Enables Player Cockpit Pad Locking")
        Me.MetroSetSwitch_CAMERA_PILOTPADLOCK.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_PILOTSNAPVIEWS
        '
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.Location = New System.Drawing.Point(251, 328)
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.Name = "MetroSetSwitch_CAMERA_PILOTSNAPVIEWS"
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.Switched = False
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.TabIndex = 5130
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS, "Enables Player Cockpit Snap Views")
        Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_PILOTSTICK
        '
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.Location = New System.Drawing.Point(251, 253)
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.Name = "MetroSetSwitch_CAMERA_PILOTSTICK"
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.Switched = False
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.TabIndex = 5129
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_PILOTSTICK, "Enables Flight Control Stick Rendering in Cockpit View")
        Me.MetroSetSwitch_CAMERA_PILOTSTICK.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_PILOTBODY
        '
        Me.MetroSetSwitch_CAMERA_PILOTBODY.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_PILOTBODY.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_PILOTBODY.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTBODY.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTBODY.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_PILOTBODY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_PILOTBODY.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTBODY.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTBODY.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTBODY.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_PILOTBODY.Location = New System.Drawing.Point(251, 228)
        Me.MetroSetSwitch_CAMERA_PILOTBODY.Name = "MetroSetSwitch_CAMERA_PILOTBODY"
        Me.MetroSetSwitch_CAMERA_PILOTBODY.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_PILOTBODY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_PILOTBODY.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_PILOTBODY.Switched = False
        Me.MetroSetSwitch_CAMERA_PILOTBODY.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTBODY.TabIndex = 5128
        Me.MetroSetSwitch_CAMERA_PILOTBODY.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_PILOTBODY.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_PILOTBODY, "Enables Pilot Body Rendering in Cockpit View")
        Me.MetroSetSwitch_CAMERA_PILOTBODY.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_PILOTHEAD
        '
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.Location = New System.Drawing.Point(251, 278)
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.Name = "MetroSetSwitch_CAMERA_PILOTHEAD"
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.Switched = False
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.TabIndex = 5127
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_PILOTHEAD, "Enables G-Forces Pilot Head Movement")
        Me.MetroSetSwitch_CAMERA_PILOTHEAD.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_PILOTRECON
        '
        Me.MetroSetSwitch_CAMERA_PILOTRECON.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_PILOTRECON.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_PILOTRECON.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTRECON.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTRECON.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_PILOTRECON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_PILOTRECON.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTRECON.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTRECON.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTRECON.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_PILOTRECON.Location = New System.Drawing.Point(251, 354)
        Me.MetroSetSwitch_CAMERA_PILOTRECON.Name = "MetroSetSwitch_CAMERA_PILOTRECON"
        Me.MetroSetSwitch_CAMERA_PILOTRECON.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_PILOTRECON.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_PILOTRECON.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_PILOTRECON.Switched = False
        Me.MetroSetSwitch_CAMERA_PILOTRECON.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PILOTRECON.TabIndex = 5126
        Me.MetroSetSwitch_CAMERA_PILOTRECON.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_PILOTRECON.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_PILOTRECON, "Enables Player Cockpit Recon Mode")
        Me.MetroSetSwitch_CAMERA_PILOTRECON.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_CAMERA_PILOTSNAPVIEWS
        '
        Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS.Location = New System.Drawing.Point(7, 329)
        Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS.Name = "MetroSetLabel_CAMERA_PILOTSNAPVIEWS"
        Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS.TabIndex = 5124
        Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS.Text = "Enable Player Snap-Views"
        Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_PILOTPADLOCK
        '
        Me.MetroSetLabel_CAMERA_PILOTPADLOCK.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_PILOTPADLOCK.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_PILOTPADLOCK.Location = New System.Drawing.Point(7, 304)
        Me.MetroSetLabel_CAMERA_PILOTPADLOCK.Name = "MetroSetLabel_CAMERA_PILOTPADLOCK"
        Me.MetroSetLabel_CAMERA_PILOTPADLOCK.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_PILOTPADLOCK.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_PILOTPADLOCK.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_PILOTPADLOCK.TabIndex = 5123
        Me.MetroSetLabel_CAMERA_PILOTPADLOCK.Text = "Enable Player Padlock"
        Me.MetroSetLabel_CAMERA_PILOTPADLOCK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_PILOTPADLOCK.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_PILOTPADLOCK.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_PILOTSTICK
        '
        Me.MetroSetLabel_CAMERA_PILOTSTICK.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_PILOTSTICK.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_PILOTSTICK.Location = New System.Drawing.Point(7, 254)
        Me.MetroSetLabel_CAMERA_PILOTSTICK.Name = "MetroSetLabel_CAMERA_PILOTSTICK"
        Me.MetroSetLabel_CAMERA_PILOTSTICK.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_PILOTSTICK.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_PILOTSTICK.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_PILOTSTICK.TabIndex = 5122
        Me.MetroSetLabel_CAMERA_PILOTSTICK.Text = "Show Flight Control Stick"
        Me.MetroSetLabel_CAMERA_PILOTSTICK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_PILOTSTICK.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_PILOTSTICK.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_PILOTBODY
        '
        Me.MetroSetLabel_CAMERA_PILOTBODY.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_PILOTBODY.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_PILOTBODY.Location = New System.Drawing.Point(7, 229)
        Me.MetroSetLabel_CAMERA_PILOTBODY.Name = "MetroSetLabel_CAMERA_PILOTBODY"
        Me.MetroSetLabel_CAMERA_PILOTBODY.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_PILOTBODY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_PILOTBODY.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_PILOTBODY.TabIndex = 5121
        Me.MetroSetLabel_CAMERA_PILOTBODY.Text = "Show Pilot Body"
        Me.MetroSetLabel_CAMERA_PILOTBODY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_PILOTBODY.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_PILOTBODY.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_PILOTHEAD
        '
        Me.MetroSetLabel_CAMERA_PILOTHEAD.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_PILOTHEAD.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_PILOTHEAD.Location = New System.Drawing.Point(6, 279)
        Me.MetroSetLabel_CAMERA_PILOTHEAD.Name = "MetroSetLabel_CAMERA_PILOTHEAD"
        Me.MetroSetLabel_CAMERA_PILOTHEAD.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_PILOTHEAD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_PILOTHEAD.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_PILOTHEAD.TabIndex = 5120
        Me.MetroSetLabel_CAMERA_PILOTHEAD.Text = "Enable G-Forces Head Movement"
        Me.MetroSetLabel_CAMERA_PILOTHEAD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_PILOTHEAD.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_PILOTHEAD.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_RECONMODE
        '
        Me.MetroSetLabel_CAMERA_RECONMODE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_RECONMODE.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_RECONMODE.Location = New System.Drawing.Point(7, 355)
        Me.MetroSetLabel_CAMERA_RECONMODE.Name = "MetroSetLabel_CAMERA_RECONMODE"
        Me.MetroSetLabel_CAMERA_RECONMODE.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_RECONMODE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_RECONMODE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_RECONMODE.TabIndex = 5119
        Me.MetroSetLabel_CAMERA_RECONMODE.Text = "Enable Player Recon Mode"
        Me.MetroSetLabel_CAMERA_RECONMODE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_RECONMODE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_RECONMODE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_PITVIEW
        '
        Me.MetroSetLabel_CAMERA_PITVIEW.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_CAMERA_PITVIEW.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_PITVIEW.Location = New System.Drawing.Point(0, 207)
        Me.MetroSetLabel_CAMERA_PITVIEW.Name = "MetroSetLabel_CAMERA_PITVIEW"
        Me.MetroSetLabel_CAMERA_PITVIEW.Size = New System.Drawing.Size(324, 18)
        Me.MetroSetLabel_CAMERA_PITVIEW.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_PITVIEW.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_PITVIEW.TabIndex = 5118
        Me.MetroSetLabel_CAMERA_PITVIEW.Text = "Player Cockpit View Options"
        Me.MetroSetLabel_CAMERA_PITVIEW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_PITVIEW.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_PITVIEW.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_CAMERA_AVIONICS_LANG
        '
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.AllowDrop = True
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.CausesValidation = False
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.FormattingEnabled = True
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.IsDerivedStyle = True
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.ItemHeight = 16
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.Items.AddRange(New Object() {"ENGLISH", "NATIVE"})
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.Location = New System.Drawing.Point(674, 123)
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.Name = "MetroSetComboBox_CAMERA_AVIONICS_LANG"
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.Size = New System.Drawing.Size(110, 22)
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.TabIndex = 5117
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_CAMERA_AVIONICS_LANG.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_CAMERA_AVIONICS_LANG, "Sets Avionics Language")
        '
        'MetroSetSwitch_CAMERA_STATUSBAR
        '
        Me.MetroSetSwitch_CAMERA_STATUSBAR.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_STATUSBAR.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_STATUSBAR.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_STATUSBAR.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_STATUSBAR.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_STATUSBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_STATUSBAR.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_STATUSBAR.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_STATUSBAR.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_STATUSBAR.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_STATUSBAR.Location = New System.Drawing.Point(674, 97)
        Me.MetroSetSwitch_CAMERA_STATUSBAR.Name = "MetroSetSwitch_CAMERA_STATUSBAR"
        Me.MetroSetSwitch_CAMERA_STATUSBAR.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_STATUSBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_STATUSBAR.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_STATUSBAR.Switched = False
        Me.MetroSetSwitch_CAMERA_STATUSBAR.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_STATUSBAR.TabIndex = 5116
        Me.MetroSetSwitch_CAMERA_STATUSBAR.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_STATUSBAR.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_STATUSBAR, "Enables Status Bar in Cockpit View")
        Me.MetroSetSwitch_CAMERA_STATUSBAR.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_RTBDA
        '
        Me.MetroSetSwitch_CAMERA_RTBDA.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_RTBDA.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_RTBDA.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_RTBDA.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_RTBDA.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_RTBDA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_RTBDA.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_RTBDA.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_RTBDA.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_RTBDA.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_RTBDA.Location = New System.Drawing.Point(674, 72)
        Me.MetroSetSwitch_CAMERA_RTBDA.Name = "MetroSetSwitch_CAMERA_RTBDA"
        Me.MetroSetSwitch_CAMERA_RTBDA.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_RTBDA.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_RTBDA.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_RTBDA.Switched = False
        Me.MetroSetSwitch_CAMERA_RTBDA.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_RTBDA.TabIndex = 5114
        Me.MetroSetSwitch_CAMERA_RTBDA.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_RTBDA.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_RTBDA, "Enables Realtime Battle Damage Assessment Window")
        Me.MetroSetSwitch_CAMERA_RTBDA.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_MINIHUD
        '
        Me.MetroSetSwitch_CAMERA_MINIHUD.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_MINIHUD.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_MINIHUD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_MINIHUD.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_MINIHUD.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_MINIHUD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_MINIHUD.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_MINIHUD.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_MINIHUD.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_MINIHUD.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_MINIHUD.Location = New System.Drawing.Point(251, 380)
        Me.MetroSetSwitch_CAMERA_MINIHUD.Name = "MetroSetSwitch_CAMERA_MINIHUD"
        Me.MetroSetSwitch_CAMERA_MINIHUD.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_MINIHUD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_MINIHUD.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_MINIHUD.Switched = False
        Me.MetroSetSwitch_CAMERA_MINIHUD.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_MINIHUD.TabIndex = 5113
        Me.MetroSetSwitch_CAMERA_MINIHUD.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_MINIHUD.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_MINIHUD, "Enables Enables Mini-HUD / HMD Overlay for FC3 Aircraft")
        Me.MetroSetSwitch_CAMERA_MINIHUD.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_INPUT
        '
        Me.MetroSetSwitch_CAMERA_INPUT.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_INPUT.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_INPUT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_INPUT.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_INPUT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_INPUT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_INPUT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_INPUT.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_INPUT.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_INPUT.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_INPUT.Location = New System.Drawing.Point(674, 46)
        Me.MetroSetSwitch_CAMERA_INPUT.Name = "MetroSetSwitch_CAMERA_INPUT"
        Me.MetroSetSwitch_CAMERA_INPUT.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_INPUT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_INPUT.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_INPUT.Switched = False
        Me.MetroSetSwitch_CAMERA_INPUT.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_INPUT.TabIndex = 5112
        Me.MetroSetSwitch_CAMERA_INPUT.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_INPUT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_INPUT, "Enables Player's Controls Indicator Window")
        Me.MetroSetSwitch_CAMERA_INPUT.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_CHAT
        '
        Me.MetroSetSwitch_CAMERA_CHAT.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_CHAT.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_CHAT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_CHAT.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_CHAT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_CHAT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_CHAT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_CHAT.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_CHAT.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_CHAT.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_CHAT.Location = New System.Drawing.Point(674, 21)
        Me.MetroSetSwitch_CAMERA_CHAT.Name = "MetroSetSwitch_CAMERA_CHAT"
        Me.MetroSetSwitch_CAMERA_CHAT.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_CHAT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_CHAT.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_CHAT.Switched = False
        Me.MetroSetSwitch_CAMERA_CHAT.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_CHAT.TabIndex = 5111
        Me.MetroSetSwitch_CAMERA_CHAT.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_CHAT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_CHAT, "Enables Multi-player Chat Window/Console on Mission Start")
        Me.MetroSetSwitch_CAMERA_CHAT.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_CAMERA_AVIONICS_LANG
        '
        Me.MetroSetLabel_CAMERA_AVIONICS_LANG.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_AVIONICS_LANG.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_AVIONICS_LANG.Location = New System.Drawing.Point(413, 124)
        Me.MetroSetLabel_CAMERA_AVIONICS_LANG.Name = "MetroSetLabel_CAMERA_AVIONICS_LANG"
        Me.MetroSetLabel_CAMERA_AVIONICS_LANG.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_AVIONICS_LANG.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_AVIONICS_LANG.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_AVIONICS_LANG.TabIndex = 5110
        Me.MetroSetLabel_CAMERA_AVIONICS_LANG.Text = "Cockpit Avionics Language"
        Me.MetroSetLabel_CAMERA_AVIONICS_LANG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_AVIONICS_LANG.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_AVIONICS_LANG.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_STATUSBAR
        '
        Me.MetroSetLabel_CAMERA_STATUSBAR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_STATUSBAR.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_STATUSBAR.Location = New System.Drawing.Point(413, 98)
        Me.MetroSetLabel_CAMERA_STATUSBAR.Name = "MetroSetLabel_CAMERA_STATUSBAR"
        Me.MetroSetLabel_CAMERA_STATUSBAR.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_STATUSBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_STATUSBAR.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_STATUSBAR.TabIndex = 5109
        Me.MetroSetLabel_CAMERA_STATUSBAR.Text = "Enable Status Bar in Cockpit"
        Me.MetroSetLabel_CAMERA_STATUSBAR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_STATUSBAR.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_STATUSBAR.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_RBDAI
        '
        Me.MetroSetLabel_CAMERA_RBDAI.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_RBDAI.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_RBDAI.Location = New System.Drawing.Point(413, 73)
        Me.MetroSetLabel_CAMERA_RBDAI.Name = "MetroSetLabel_CAMERA_RBDAI"
        Me.MetroSetLabel_CAMERA_RBDAI.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_RBDAI.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_RBDAI.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_RBDAI.TabIndex = 5108
        Me.MetroSetLabel_CAMERA_RBDAI.Text = "Enable Battle Dmg Assessment Window"
        Me.MetroSetLabel_CAMERA_RBDAI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_RBDAI.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_RBDAI.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_MINIHUD
        '
        Me.MetroSetLabel_CAMERA_MINIHUD.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_MINIHUD.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_MINIHUD.Location = New System.Drawing.Point(7, 381)
        Me.MetroSetLabel_CAMERA_MINIHUD.Name = "MetroSetLabel_CAMERA_MINIHUD"
        Me.MetroSetLabel_CAMERA_MINIHUD.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_MINIHUD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_MINIHUD.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_MINIHUD.TabIndex = 5107
        Me.MetroSetLabel_CAMERA_MINIHUD.Text = "Enable Mini-HUD HMD (For FC3)"
        Me.MetroSetLabel_CAMERA_MINIHUD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_MINIHUD.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_MINIHUD.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_INPUTWIN
        '
        Me.MetroSetLabel_CAMERA_INPUTWIN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_INPUTWIN.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_INPUTWIN.Location = New System.Drawing.Point(413, 47)
        Me.MetroSetLabel_CAMERA_INPUTWIN.Name = "MetroSetLabel_CAMERA_INPUTWIN"
        Me.MetroSetLabel_CAMERA_INPUTWIN.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_INPUTWIN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_INPUTWIN.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_INPUTWIN.TabIndex = 5106
        Me.MetroSetLabel_CAMERA_INPUTWIN.Text = "Enable Controls Indicator Window"
        Me.MetroSetLabel_CAMERA_INPUTWIN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_INPUTWIN.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_INPUTWIN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_CHATWIN
        '
        Me.MetroSetLabel_CAMERA_CHATWIN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_CHATWIN.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_CHATWIN.Location = New System.Drawing.Point(413, 22)
        Me.MetroSetLabel_CAMERA_CHATWIN.Name = "MetroSetLabel_CAMERA_CHATWIN"
        Me.MetroSetLabel_CAMERA_CHATWIN.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_CHATWIN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_CHATWIN.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_CHATWIN.TabIndex = 5105
        Me.MetroSetLabel_CAMERA_CHATWIN.Text = "Enable Chat Window at Mission Start"
        Me.MetroSetLabel_CAMERA_CHATWIN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_CHATWIN.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_CHATWIN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_WINDOWS
        '
        Me.MetroSetLabel_CAMERA_WINDOWS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_CAMERA_WINDOWS.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_WINDOWS.Location = New System.Drawing.Point(407, 0)
        Me.MetroSetLabel_CAMERA_WINDOWS.Name = "MetroSetLabel_CAMERA_WINDOWS"
        Me.MetroSetLabel_CAMERA_WINDOWS.Size = New System.Drawing.Size(324, 18)
        Me.MetroSetLabel_CAMERA_WINDOWS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_WINDOWS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_WINDOWS.TabIndex = 5104
        Me.MetroSetLabel_CAMERA_WINDOWS.Text = "Sim Window / Viewport Options"
        Me.MetroSetLabel_CAMERA_WINDOWS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_WINDOWS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_WINDOWS.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_CAMERA_EXTVIEWFX
        '
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.AllowDrop = True
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.CausesValidation = False
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.FormattingEnabled = True
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.IsDerivedStyle = True
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.ItemHeight = 16
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.Items.AddRange(New Object() {"NONE", "FLOATING", "SHAKING"})
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.Location = New System.Drawing.Point(251, 171)
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.Name = "MetroSetComboBox_CAMERA_EXTVIEWFX"
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.Size = New System.Drawing.Size(90, 22)
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.TabIndex = 5103
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_CAMERA_EXTVIEWFX.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_CAMERA_EXTVIEWFX, "Sets External Aircraft (F2) Camera Movement Effect")
        '
        'MetroSetSwitch_CAMERA_F10VIEW
        '
        Me.MetroSetSwitch_CAMERA_F10VIEW.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_F10VIEW.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_F10VIEW.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F10VIEW.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F10VIEW.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_F10VIEW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_F10VIEW.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F10VIEW.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F10VIEW.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F10VIEW.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_F10VIEW.Location = New System.Drawing.Point(251, 121)
        Me.MetroSetSwitch_CAMERA_F10VIEW.Name = "MetroSetSwitch_CAMERA_F10VIEW"
        Me.MetroSetSwitch_CAMERA_F10VIEW.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_F10VIEW.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_F10VIEW.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_F10VIEW.Switched = False
        Me.MetroSetSwitch_CAMERA_F10VIEW.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F10VIEW.TabIndex = 5102
        Me.MetroSetSwitch_CAMERA_F10VIEW.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_F10VIEW.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_F10VIEW, "Enables Theater / AWACs (F10) View")
        Me.MetroSetSwitch_CAMERA_F10VIEW.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_F11VIEW
        '
        Me.MetroSetSwitch_CAMERA_F11VIEW.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_F11VIEW.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_F11VIEW.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F11VIEW.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F11VIEW.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_F11VIEW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_F11VIEW.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F11VIEW.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F11VIEW.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F11VIEW.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_F11VIEW.Location = New System.Drawing.Point(251, 146)
        Me.MetroSetSwitch_CAMERA_F11VIEW.Name = "MetroSetSwitch_CAMERA_F11VIEW"
        Me.MetroSetSwitch_CAMERA_F11VIEW.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_F11VIEW.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_F11VIEW.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_F11VIEW.Switched = False
        Me.MetroSetSwitch_CAMERA_F11VIEW.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F11VIEW.TabIndex = 5101
        Me.MetroSetSwitch_CAMERA_F11VIEW.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_F11VIEW.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_F11VIEW, "Enables Airport / Free (F11) View")
        Me.MetroSetSwitch_CAMERA_F11VIEW.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_F5VIEW
        '
        Me.MetroSetSwitch_CAMERA_F5VIEW.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_F5VIEW.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_F5VIEW.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F5VIEW.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F5VIEW.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_F5VIEW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_F5VIEW.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F5VIEW.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F5VIEW.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F5VIEW.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_F5VIEW.Location = New System.Drawing.Point(251, 96)
        Me.MetroSetSwitch_CAMERA_F5VIEW.Name = "MetroSetSwitch_CAMERA_F5VIEW"
        Me.MetroSetSwitch_CAMERA_F5VIEW.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_F5VIEW.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_F5VIEW.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_F5VIEW.Switched = False
        Me.MetroSetSwitch_CAMERA_F5VIEW.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_F5VIEW.TabIndex = 5100
        Me.MetroSetSwitch_CAMERA_F5VIEW.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_F5VIEW.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_F5VIEW, "Enables Nearest AC (F5) Extenal View")
        Me.MetroSetSwitch_CAMERA_F5VIEW.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_HDTREXT
        '
        Me.MetroSetSwitch_CAMERA_HDTREXT.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_HDTREXT.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_HDTREXT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_HDTREXT.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_HDTREXT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_HDTREXT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_HDTREXT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_HDTREXT.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_HDTREXT.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_HDTREXT.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_HDTREXT.Location = New System.Drawing.Point(251, 71)
        Me.MetroSetSwitch_CAMERA_HDTREXT.Name = "MetroSetSwitch_CAMERA_HDTREXT"
        Me.MetroSetSwitch_CAMERA_HDTREXT.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_HDTREXT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_HDTREXT.StyleManager = Me.StyleManager1
    End Sub
End Class
