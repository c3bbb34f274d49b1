Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart51()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.MetroSetSwitch_CAMERA_HDTREXT.Switched = False
        Me.MetroSetSwitch_CAMERA_HDTREXT.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_HDTREXT.TabIndex = 5099
        Me.MetroSetSwitch_CAMERA_HDTREXT.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_HDTREXT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_HDTREXT, "Enables TrackIR/HeadTracking in External Views")
        Me.MetroSetSwitch_CAMERA_HDTREXT.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_SPCEXT
        '
        Me.MetroSetSwitch_CAMERA_SPCEXT.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_SPCEXT.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_SPCEXT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_SPCEXT.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_SPCEXT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_SPCEXT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_SPCEXT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_SPCEXT.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_SPCEXT.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_SPCEXT.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_SPCEXT.Location = New System.Drawing.Point(251, 46)
        Me.MetroSetSwitch_CAMERA_SPCEXT.Name = "MetroSetSwitch_CAMERA_SPCEXT"
        Me.MetroSetSwitch_CAMERA_SPCEXT.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_SPCEXT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_SPCEXT.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_SPCEXT.Switched = False
        Me.MetroSetSwitch_CAMERA_SPCEXT.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_SPCEXT.TabIndex = 5098
        Me.MetroSetSwitch_CAMERA_SPCEXT.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_SPCEXT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_SPCEXT, "Enables Spectator's External Views")
        Me.MetroSetSwitch_CAMERA_SPCEXT.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_CAMERA_PLYEXT
        '
        Me.MetroSetSwitch_CAMERA_PLYEXT.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_CAMERA_PLYEXT.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_CAMERA_PLYEXT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PLYEXT.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PLYEXT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_CAMERA_PLYEXT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_CAMERA_PLYEXT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PLYEXT.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PLYEXT.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PLYEXT.IsDerivedStyle = True
        Me.MetroSetSwitch_CAMERA_PLYEXT.Location = New System.Drawing.Point(251, 21)
        Me.MetroSetSwitch_CAMERA_PLYEXT.Name = "MetroSetSwitch_CAMERA_PLYEXT"
        Me.MetroSetSwitch_CAMERA_PLYEXT.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_CAMERA_PLYEXT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_CAMERA_PLYEXT.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_CAMERA_PLYEXT.Switched = False
        Me.MetroSetSwitch_CAMERA_PLYEXT.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_CAMERA_PLYEXT.TabIndex = 5097
        Me.MetroSetSwitch_CAMERA_PLYEXT.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_CAMERA_PLYEXT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_CAMERA_PLYEXT, "Enables Player's External Views")
        Me.MetroSetSwitch_CAMERA_PLYEXT.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_CAMERA_EXTERNALFX
        '
        Me.MetroSetLabel_CAMERA_EXTERNALFX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_EXTERNALFX.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_EXTERNALFX.Location = New System.Drawing.Point(7, 172)
        Me.MetroSetLabel_CAMERA_EXTERNALFX.Name = "MetroSetLabel_CAMERA_EXTERNALFX"
        Me.MetroSetLabel_CAMERA_EXTERNALFX.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_EXTERNALFX.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_EXTERNALFX.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_EXTERNALFX.TabIndex = 5096
        Me.MetroSetLabel_CAMERA_EXTERNALFX.Text = "Aircraft External (F2) View Effects"
        Me.MetroSetLabel_CAMERA_EXTERNALFX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_EXTERNALFX.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_EXTERNALFX.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_FREEVIEW
        '
        Me.MetroSetLabel_CAMERA_FREEVIEW.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_FREEVIEW.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_FREEVIEW.Location = New System.Drawing.Point(7, 147)
        Me.MetroSetLabel_CAMERA_FREEVIEW.Name = "MetroSetLabel_CAMERA_FREEVIEW"
        Me.MetroSetLabel_CAMERA_FREEVIEW.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_FREEVIEW.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_FREEVIEW.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_FREEVIEW.TabIndex = 5095
        Me.MetroSetLabel_CAMERA_FREEVIEW.Text = "Allow Airport / Free (F11) View"
        Me.MetroSetLabel_CAMERA_FREEVIEW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_FREEVIEW.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_FREEVIEW.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_AWACS
        '
        Me.MetroSetLabel_CAMERA_AWACS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_AWACS.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_AWACS.Location = New System.Drawing.Point(7, 122)
        Me.MetroSetLabel_CAMERA_AWACS.Name = "MetroSetLabel_CAMERA_AWACS"
        Me.MetroSetLabel_CAMERA_AWACS.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_AWACS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_AWACS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_AWACS.TabIndex = 5094
        Me.MetroSetLabel_CAMERA_AWACS.Text = "Allow Theater (F10) View"
        Me.MetroSetLabel_CAMERA_AWACS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_AWACS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_AWACS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_NEARESTAC
        '
        Me.MetroSetLabel_CAMERA_NEARESTAC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_NEARESTAC.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_NEARESTAC.Location = New System.Drawing.Point(7, 97)
        Me.MetroSetLabel_CAMERA_NEARESTAC.Name = "MetroSetLabel_CAMERA_NEARESTAC"
        Me.MetroSetLabel_CAMERA_NEARESTAC.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_NEARESTAC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_NEARESTAC.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_NEARESTAC.TabIndex = 5093
        Me.MetroSetLabel_CAMERA_NEARESTAC.Text = "Allow Nearest AC (F5) External View"
        Me.MetroSetLabel_CAMERA_NEARESTAC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_NEARESTAC.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_NEARESTAC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_EXTVIEWTRACKIR
        '
        Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR.Location = New System.Drawing.Point(7, 72)
        Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR.Name = "MetroSetLabel_CAMERA_EXTVIEWTRACKIR"
        Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR.TabIndex = 5092
        Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR.Text = "Allow Headtracking in External Views"
        Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_SPECTATOREXTVIEWS
        '
        Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS.Location = New System.Drawing.Point(6, 47)
        Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS.Name = "MetroSetLabel_CAMERA_SPECTATOREXTVIEWS"
        Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS.TabIndex = 5091
        Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS.Text = "Allow Spectator External Views"
        Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_EXTERNALVIEWS
        '
        Me.MetroSetLabel_CAMERA_EXTERNALVIEWS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_EXTERNALVIEWS.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_EXTERNALVIEWS.Location = New System.Drawing.Point(6, 22)
        Me.MetroSetLabel_CAMERA_EXTERNALVIEWS.Name = "MetroSetLabel_CAMERA_EXTERNALVIEWS"
        Me.MetroSetLabel_CAMERA_EXTERNALVIEWS.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_EXTERNALVIEWS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_EXTERNALVIEWS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_EXTERNALVIEWS.TabIndex = 5090
        Me.MetroSetLabel_CAMERA_EXTERNALVIEWS.Text = "Allow Player External Views"
        Me.MetroSetLabel_CAMERA_EXTERNALVIEWS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_EXTERNALVIEWS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_EXTERNALVIEWS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERAS_EXTCONTROLS
        '
        Me.MetroSetLabel_CAMERAS_EXTCONTROLS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_CAMERAS_EXTCONTROLS.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERAS_EXTCONTROLS.Location = New System.Drawing.Point(0, 0)
        Me.MetroSetLabel_CAMERAS_EXTCONTROLS.Name = "MetroSetLabel_CAMERAS_EXTCONTROLS"
        Me.MetroSetLabel_CAMERAS_EXTCONTROLS.Size = New System.Drawing.Size(324, 18)
        Me.MetroSetLabel_CAMERAS_EXTCONTROLS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERAS_EXTCONTROLS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERAS_EXTCONTROLS.TabIndex = 5089
        Me.MetroSetLabel_CAMERAS_EXTCONTROLS.Text = "External Camera Options"
        Me.MetroSetLabel_CAMERAS_EXTCONTROLS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERAS_EXTCONTROLS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERAS_EXTCONTROLS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_THEATER_FILTER
        '
        Me.MetroSetLabel_CAMERA_THEATER_FILTER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_THEATER_FILTER.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_THEATER_FILTER.Location = New System.Drawing.Point(414, 254)
        Me.MetroSetLabel_CAMERA_THEATER_FILTER.Name = "MetroSetLabel_CAMERA_THEATER_FILTER"
        Me.MetroSetLabel_CAMERA_THEATER_FILTER.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_THEATER_FILTER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_THEATER_FILTER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_THEATER_FILTER.TabIndex = 5141
        Me.MetroSetLabel_CAMERA_THEATER_FILTER.Text = "Theater (F10) View Filter Options"
        Me.MetroSetLabel_CAMERA_THEATER_FILTER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_THEATER_FILTER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_THEATER_FILTER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_UNITLABELS
        '
        Me.MetroSetLabel_CAMERA_UNITLABELS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_UNITLABELS.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_UNITLABELS.Location = New System.Drawing.Point(413, 149)
        Me.MetroSetLabel_CAMERA_UNITLABELS.Name = "MetroSetLabel_CAMERA_UNITLABELS"
        Me.MetroSetLabel_CAMERA_UNITLABELS.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_UNITLABELS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_UNITLABELS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_UNITLABELS.TabIndex = 5142
        Me.MetroSetLabel_CAMERA_UNITLABELS.Text = "Simulation Unit Labels"
        Me.MetroSetLabel_CAMERA_UNITLABELS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_UNITLABELS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_UNITLABELS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_THEATERICONS
        '
        Me.MetroSetLabel_CAMERA_THEATERICONS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_THEATERICONS.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_THEATERICONS.Location = New System.Drawing.Point(414, 279)
        Me.MetroSetLabel_CAMERA_THEATERICONS.Name = "MetroSetLabel_CAMERA_THEATERICONS"
        Me.MetroSetLabel_CAMERA_THEATERICONS.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_THEATERICONS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_THEATERICONS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_THEATERICONS.TabIndex = 5143
        Me.MetroSetLabel_CAMERA_THEATERICONS.Text = "Theater (F10) Icon Style"
        Me.MetroSetLabel_CAMERA_THEATERICONS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_THEATERICONS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_THEATERICONS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_LATLONG
        '
        Me.MetroSetLabel_CAMERA_LATLONG.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_LATLONG.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_LATLONG.Location = New System.Drawing.Point(414, 304)
        Me.MetroSetLabel_CAMERA_LATLONG.Name = "MetroSetLabel_CAMERA_LATLONG"
        Me.MetroSetLabel_CAMERA_LATLONG.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_LATLONG.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_LATLONG.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_LATLONG.TabIndex = 5144
        Me.MetroSetLabel_CAMERA_LATLONG.Text = "Theater (F10) Coordinates Format"
        Me.MetroSetLabel_CAMERA_LATLONG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_LATLONG.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_LATLONG.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CAMERA_MEASUNITS
        '
        Me.MetroSetLabel_CAMERA_MEASUNITS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CAMERA_MEASUNITS.IsDerivedStyle = True
        Me.MetroSetLabel_CAMERA_MEASUNITS.Location = New System.Drawing.Point(414, 329)
        Me.MetroSetLabel_CAMERA_MEASUNITS.Name = "MetroSetLabel_CAMERA_MEASUNITS"
        Me.MetroSetLabel_CAMERA_MEASUNITS.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_CAMERA_MEASUNITS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CAMERA_MEASUNITS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CAMERA_MEASUNITS.TabIndex = 5145
        Me.MetroSetLabel_CAMERA_MEASUNITS.Text = "Theater (F10) Measurement Units"
        Me.MetroSetLabel_CAMERA_MEASUNITS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_CAMERA_MEASUNITS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CAMERA_MEASUNITS.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_OPTIONS_DIFFICULTY
        '
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Controls.Add(Me.Label_COMINGSOON_03)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Name = "TAB_CONTROL_OPTIONS_DIFFICULTY"
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Size = New System.Drawing.Size(807, 553)
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.TabIndex = 6
        Me.TAB_CONTROL_OPTIONS_DIFFICULTY.Text = "Difficulty"
        '
        'Label_COMINGSOON_03
        '
        Me.Label_COMINGSOON_03.AutoSize = True
        Me.Label_COMINGSOON_03.Font = New System.Drawing.Font("Segoe UI", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_COMINGSOON_03.Location = New System.Drawing.Point(160, 233)
        Me.Label_COMINGSOON_03.Name = "Label_COMINGSOON_03"
        Me.Label_COMINGSOON_03.Size = New System.Drawing.Size(485, 86)
        Me.Label_COMINGSOON_03.TabIndex = 5083
        Me.Label_COMINGSOON_03.Text = "COMING SOON"
        Me.Label_COMINGSOON_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TAB_CONTROL_OPTIONS_SOUND
        '
        Me.TAB_CONTROL_OPTIONS_SOUND.Controls.Add(Me.Label_COMINGSOON_02)
        Me.TAB_CONTROL_OPTIONS_SOUND.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_SOUND.Name = "TAB_CONTROL_OPTIONS_SOUND"
        Me.TAB_CONTROL_OPTIONS_SOUND.Size = New System.Drawing.Size(807, 553)
        Me.TAB_CONTROL_OPTIONS_SOUND.TabIndex = 5
        Me.TAB_CONTROL_OPTIONS_SOUND.Text = "Audio"
        '
        'Label_COMINGSOON_02
        '
        Me.Label_COMINGSOON_02.AutoSize = True
        Me.Label_COMINGSOON_02.Font = New System.Drawing.Font("Segoe UI", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_COMINGSOON_02.Location = New System.Drawing.Point(160, 233)
        Me.Label_COMINGSOON_02.Name = "Label_COMINGSOON_02"
        Me.Label_COMINGSOON_02.Size = New System.Drawing.Size(485, 86)
        Me.Label_COMINGSOON_02.TabIndex = 5082
        Me.Label_COMINGSOON_02.Text = "COMING SOON"
        Me.Label_COMINGSOON_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TAB_CONTROL_OPTIONS_PLUGINS
        '
        Me.TAB_CONTROL_OPTIONS_PLUGINS.Controls.Add(Me.Label_COMINGSOON_04)
        Me.TAB_CONTROL_OPTIONS_PLUGINS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_PLUGINS.Name = "TAB_CONTROL_OPTIONS_PLUGINS"
        Me.TAB_CONTROL_OPTIONS_PLUGINS.Size = New System.Drawing.Size(807, 553)
        Me.TAB_CONTROL_OPTIONS_PLUGINS.TabIndex = 7
        Me.TAB_CONTROL_OPTIONS_PLUGINS.Text = "Plugins / Misc."
        '
        'Label_COMINGSOON_04
        '
        Me.Label_COMINGSOON_04.AutoSize = True
        Me.Label_COMINGSOON_04.Font = New System.Drawing.Font("Segoe UI", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_COMINGSOON_04.Location = New System.Drawing.Point(160, 233)
        Me.Label_COMINGSOON_04.Name = "Label_COMINGSOON_04"
        Me.Label_COMINGSOON_04.Size = New System.Drawing.Size(485, 86)
        Me.Label_COMINGSOON_04.TabIndex = 5083
        Me.Label_COMINGSOON_04.Text = "COMING SOON"
        Me.Label_COMINGSOON_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_DEFAULT_SIM_OPTIONS
        '
        Me.TextBox_DEFAULT_SIM_OPTIONS.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TextBox_DEFAULT_SIM_OPTIONS.Location = New System.Drawing.Point(1193, 643)
        Me.TextBox_DEFAULT_SIM_OPTIONS.Multiline = True
        Me.TextBox_DEFAULT_SIM_OPTIONS.Name = "TextBox_DEFAULT_SIM_OPTIONS"
        Me.TextBox_DEFAULT_SIM_OPTIONS.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_DEFAULT_SIM_OPTIONS.TabIndex = 4775
        Me.TextBox_DEFAULT_SIM_OPTIONS.Text = resources.GetString("TextBox_DEFAULT_SIM_OPTIONS.Text")
        Me.TextBox_DEFAULT_SIM_OPTIONS.Visible = False
        '
        'Button_USER_CUSTOM
        '
        Me.Button_USER_CUSTOM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_USER_CUSTOM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_USER_CUSTOM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_USER_CUSTOM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_USER_CUSTOM.ForeColor = System.Drawing.Color.Black
        Me.Button_USER_CUSTOM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_USER_CUSTOM.Location = New System.Drawing.Point(1074, 37)
        Me.Button_USER_CUSTOM.Name = "Button_USER_CUSTOM"
        Me.Button_USER_CUSTOM.Size = New System.Drawing.Size(95, 22)
        Me.Button_USER_CUSTOM.TabIndex = 4718
        Me.Button_USER_CUSTOM.Text = "Browse"
        Me.ToolTip1.SetToolTip(Me.Button_USER_CUSTOM, "Imports Values from a User Selected options.lua file")
        Me.Button_USER_CUSTOM.UseCompatibleTextRendering = True
        Me.Button_USER_CUSTOM.UseVisualStyleBackColor = True
        '
        'Button_PRESET_IMPORT_04
        '
        Me.Button_PRESET_IMPORT_04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PRESET_IMPORT_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESET_IMPORT_04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESET_IMPORT_04.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_PRESET_IMPORT_04.ForeColor = System.Drawing.Color.Black
        Me.Button_PRESET_IMPORT_04.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PRESET_IMPORT_04.Location = New System.Drawing.Point(665, 37)
        Me.Button_PRESET_IMPORT_04.Name = "Button_PRESET_IMPORT_04"
        Me.Button_PRESET_IMPORT_04.Size = New System.Drawing.Size(95, 22)
        Me.Button_PRESET_IMPORT_04.TabIndex = 4714
        Me.Button_PRESET_IMPORT_04.Text = "SLOT #4"
        Me.ToolTip1.SetToolTip(Me.Button_PRESET_IMPORT_04, "Imports Values from the Slot 4 Preset")
        Me.Button_PRESET_IMPORT_04.UseCompatibleTextRendering = True
        Me.Button_PRESET_IMPORT_04.UseVisualStyleBackColor = True
        '
        'Button_PRESET_IMPORT_03
        '
        Me.Button_PRESET_IMPORT_03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PRESET_IMPORT_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESET_IMPORT_03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESET_IMPORT_03.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_PRESET_IMPORT_03.ForeColor = System.Drawing.Color.Black
        Me.Button_PRESET_IMPORT_03.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PRESET_IMPORT_03.Location = New System.Drawing.Point(565, 37)
        Me.Button_PRESET_IMPORT_03.Name = "Button_PRESET_IMPORT_03"
        Me.Button_PRESET_IMPORT_03.Size = New System.Drawing.Size(95, 22)
        Me.Button_PRESET_IMPORT_03.TabIndex = 4713
        Me.Button_PRESET_IMPORT_03.Text = "SLOT #3"
        Me.ToolTip1.SetToolTip(Me.Button_PRESET_IMPORT_03, "Imports Values from the Slot 3 Preset")
        Me.Button_PRESET_IMPORT_03.UseCompatibleTextRendering = True
        Me.Button_PRESET_IMPORT_03.UseVisualStyleBackColor = True
        '
        'Button_PRESET_IMPORT_02
        '
        Me.Button_PRESET_IMPORT_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PRESET_IMPORT_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESET_IMPORT_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESET_IMPORT_02.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_PRESET_IMPORT_02.ForeColor = System.Drawing.Color.Black
        Me.Button_PRESET_IMPORT_02.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PRESET_IMPORT_02.Location = New System.Drawing.Point(465, 37)
        Me.Button_PRESET_IMPORT_02.Name = "Button_PRESET_IMPORT_02"
        Me.Button_PRESET_IMPORT_02.Size = New System.Drawing.Size(95, 22)
        Me.Button_PRESET_IMPORT_02.TabIndex = 4712
        Me.Button_PRESET_IMPORT_02.Text = "SLOT #2"
        Me.ToolTip1.SetToolTip(Me.Button_PRESET_IMPORT_02, "Imports Values from the Slot 2 Preset")
        Me.Button_PRESET_IMPORT_02.UseCompatibleTextRendering = True
        Me.Button_PRESET_IMPORT_02.UseVisualStyleBackColor = True
        '
        'Button_PRESET_IMPORT_01
        '
        Me.Button_PRESET_IMPORT_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PRESET_IMPORT_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESET_IMPORT_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESET_IMPORT_01.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_PRESET_IMPORT_01.ForeColor = System.Drawing.Color.Black
        Me.Button_PRESET_IMPORT_01.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PRESET_IMPORT_01.Location = New System.Drawing.Point(365, 37)
        Me.Button_PRESET_IMPORT_01.Name = "Button_PRESET_IMPORT_01"
        Me.Button_PRESET_IMPORT_01.Size = New System.Drawing.Size(95, 22)
        Me.Button_PRESET_IMPORT_01.TabIndex = 4711
        Me.Button_PRESET_IMPORT_01.Text = "SLOT #1"
        Me.ToolTip1.SetToolTip(Me.Button_PRESET_IMPORT_01, "Imports Values from the Slot 1 Preset")
        Me.Button_PRESET_IMPORT_01.UseCompatibleTextRendering = True
        Me.Button_PRESET_IMPORT_01.UseVisualStyleBackColor = True
        '
        'Button_PRESET_IMPORT_VR
        '
        Me.Button_PRESET_IMPORT_VR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PRESET_IMPORT_VR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESET_IMPORT_VR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESET_IMPORT_VR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_PRESET_IMPORT_VR.ForeColor = System.Drawing.Color.Black
        Me.Button_PRESET_IMPORT_VR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PRESET_IMPORT_VR.Location = New System.Drawing.Point(265, 37)
        Me.Button_PRESET_IMPORT_VR.Name = "Button_PRESET_IMPORT_VR"
        Me.Button_PRESET_IMPORT_VR.Size = New System.Drawing.Size(95, 22)
        Me.Button_PRESET_IMPORT_VR.TabIndex = 4710
        Me.Button_PRESET_IMPORT_VR.Text = "VR Headset"
        Me.ToolTip1.SetToolTip(Me.Button_PRESET_IMPORT_VR, "Imports Values from the VR Preset")
        Me.Button_PRESET_IMPORT_VR.UseCompatibleTextRendering = True
        Me.Button_PRESET_IMPORT_VR.UseVisualStyleBackColor = True
        '
        'Button_PRESET_IMPORT_DEF
        '
        Me.Button_PRESET_IMPORT_DEF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PRESET_IMPORT_DEF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESET_IMPORT_DEF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESET_IMPORT_DEF.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_PRESET_IMPORT_DEF.ForeColor = System.Drawing.Color.Black
        Me.Button_PRESET_IMPORT_DEF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PRESET_IMPORT_DEF.Location = New System.Drawing.Point(165, 37)
        Me.Button_PRESET_IMPORT_DEF.Name = "Button_PRESET_IMPORT_DEF"
        Me.Button_PRESET_IMPORT_DEF.Size = New System.Drawing.Size(95, 22)
        Me.Button_PRESET_IMPORT_DEF.TabIndex = 4709
        Me.Button_PRESET_IMPORT_DEF.Text = "Default"
        Me.ToolTip1.SetToolTip(Me.Button_PRESET_IMPORT_DEF, "Imports Values from the Default Preset")
        Me.Button_PRESET_IMPORT_DEF.UseCompatibleTextRendering = True
        Me.Button_PRESET_IMPORT_DEF.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_PRESETEDITOR_IMPORT
        '
        Me.MetroSetLabel_PRESETEDITOR_IMPORT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_IMPORT.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_IMPORT.Location = New System.Drawing.Point(15, 38)
        Me.MetroSetLabel_PRESETEDITOR_IMPORT.Name = "MetroSetLabel_PRESETEDITOR_IMPORT"
        Me.MetroSetLabel_PRESETEDITOR_IMPORT.Size = New System.Drawing.Size(244, 20)
        Me.MetroSetLabel_PRESETEDITOR_IMPORT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_IMPORT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_IMPORT.TabIndex = 1477
        Me.MetroSetLabel_PRESETEDITOR_IMPORT.Text = "Import From Profile:"
        Me.MetroSetLabel_PRESETEDITOR_IMPORT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_IMPORT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_IMPORT.ThemeName = "MetroLight"
        '
        'Button_ED_CUSTOM_03
        '
        Me.Button_ED_CUSTOM_03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_CUSTOM_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_CUSTOM_03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_CUSTOM_03.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ED_CUSTOM_03.ForeColor = System.Drawing.Color.Black
        Me.Button_ED_CUSTOM_03.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ED_CUSTOM_03.Location = New System.Drawing.Point(971, 37)
        Me.Button_ED_CUSTOM_03.Name = "Button_ED_CUSTOM_03"
        Me.Button_ED_CUSTOM_03.Size = New System.Drawing.Size(98, 22)
        Me.Button_ED_CUSTOM_03.TabIndex = 4717
        Me.Button_ED_CUSTOM_03.Text = "ED CUST. 3"
        Me.ToolTip1.SetToolTip(Me.Button_ED_CUSTOM_03, "Imports ED's Custom Slot 3 Preset Values (If Set)")
        Me.Button_ED_CUSTOM_03.UseCompatibleTextRendering = True
        Me.Button_ED_CUSTOM_03.UseVisualStyleBackColor = True
        '
        'Button_ED_CUSTOM_02
        '
        Me.Button_ED_CUSTOM_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_CUSTOM_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_CUSTOM_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_CUSTOM_02.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ED_CUSTOM_02.ForeColor = System.Drawing.Color.Black
        Me.Button_ED_CUSTOM_02.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ED_CUSTOM_02.Location = New System.Drawing.Point(868, 37)
        Me.Button_ED_CUSTOM_02.Name = "Button_ED_CUSTOM_02"
        Me.Button_ED_CUSTOM_02.Size = New System.Drawing.Size(98, 22)
        Me.Button_ED_CUSTOM_02.TabIndex = 4716
        Me.Button_ED_CUSTOM_02.Text = "ED CUST. 2"
        Me.ToolTip1.SetToolTip(Me.Button_ED_CUSTOM_02, "Imports ED's Custom Slot 2 Preset Values (If Set)")
        Me.Button_ED_CUSTOM_02.UseCompatibleTextRendering = True
        Me.Button_ED_CUSTOM_02.UseVisualStyleBackColor = True
        '
        'Button_ED_CUSTOM_01
        '
        Me.Button_ED_CUSTOM_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_CUSTOM_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_CUSTOM_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_CUSTOM_01.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ED_CUSTOM_01.ForeColor = System.Drawing.Color.Black
        Me.Button_ED_CUSTOM_01.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ED_CUSTOM_01.Location = New System.Drawing.Point(765, 37)
        Me.Button_ED_CUSTOM_01.Name = "Button_ED_CUSTOM_01"
        Me.Button_ED_CUSTOM_01.Size = New System.Drawing.Size(98, 22)
        Me.Button_ED_CUSTOM_01.TabIndex = 4715
        Me.Button_ED_CUSTOM_01.Text = "ED CUST. 1"
        Me.ToolTip1.SetToolTip(Me.Button_ED_CUSTOM_01, "Imports ED's Custom Slot 1 Preset Values (If Set)")
        Me.Button_ED_CUSTOM_01.UseCompatibleTextRendering = True
        Me.Button_ED_CUSTOM_01.UseVisualStyleBackColor = True
        '
        'Button_SZ_PRESET_USER
        '
        Me.Button_SZ_PRESET_USER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SZ_PRESET_USER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SZ_PRESET_USER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SZ_PRESET_USER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SZ_PRESET_USER.ForeColor = System.Drawing.Color.Black
        Me.Button_SZ_PRESET_USER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SZ_PRESET_USER.Location = New System.Drawing.Point(765, 10)
        Me.Button_SZ_PRESET_USER.Name = "Button_SZ_PRESET_USER"
        Me.Button_SZ_PRESET_USER.Size = New System.Drawing.Size(98, 22)
        Me.Button_SZ_PRESET_USER.TabIndex = 4705
        Me.Button_SZ_PRESET_USER.Text = "USER PREV."
        Me.ToolTip1.SetToolTip(Me.Button_SZ_PRESET_USER, "Reverts to the Previously Loaded Values (Before Saving)")
        Me.Button_SZ_PRESET_USER.UseCompatibleTextRendering = True
        Me.Button_SZ_PRESET_USER.UseVisualStyleBackColor = True
        '
        'Button_SZ_PRESET_ULTRA
        '
        Me.Button_SZ_PRESET_ULTRA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SZ_PRESET_ULTRA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SZ_PRESET_ULTRA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SZ_PRESET_ULTRA.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SZ_PRESET_ULTRA.ForeColor = System.Drawing.Color.Black
        Me.Button_SZ_PRESET_ULTRA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SZ_PRESET_ULTRA.Location = New System.Drawing.Point(565, 10)
        Me.Button_SZ_PRESET_ULTRA.Name = "Button_SZ_PRESET_ULTRA"
        Me.Button_SZ_PRESET_ULTRA.Size = New System.Drawing.Size(95, 22)
        Me.Button_SZ_PRESET_ULTRA.TabIndex = 4704
        Me.Button_SZ_PRESET_ULTRA.Text = "DORRONOR ULTRA"
        Me.ToolTip1.SetToolTip(Me.Button_SZ_PRESET_ULTRA, "Loads DORRONOR's Ultra Preset Values")
        Me.Button_SZ_PRESET_ULTRA.UseCompatibleTextRendering = True
        Me.Button_SZ_PRESET_ULTRA.UseVisualStyleBackColor = True
        '
        'Button_ED_PRESET_VR
        '
        Me.Button_ED_PRESET_VR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_PRESET_VR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_PRESET_VR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_PRESET_VR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ED_PRESET_VR.ForeColor = System.Drawing.Color.Black
        Me.Button_ED_PRESET_VR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ED_PRESET_VR.Location = New System.Drawing.Point(465, 10)
        Me.Button_ED_PRESET_VR.Name = "Button_ED_PRESET_VR"
        Me.Button_ED_PRESET_VR.Size = New System.Drawing.Size(95, 22)
        Me.Button_ED_PRESET_VR.TabIndex = 4703
        Me.Button_ED_PRESET_VR.Text = "ED VR"
        Me.ToolTip1.SetToolTip(Me.Button_ED_PRESET_VR, "Loads ED's VR Preset Values")
        Me.Button_ED_PRESET_VR.UseCompatibleTextRendering = True
        Me.Button_ED_PRESET_VR.UseVisualStyleBackColor = True
        '
        'Button_ED_PRESET_HIGH
        '
        Me.Button_ED_PRESET_HIGH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_PRESET_HIGH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_PRESET_HIGH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_PRESET_HIGH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ED_PRESET_HIGH.ForeColor = System.Drawing.Color.Black
        Me.Button_ED_PRESET_HIGH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ED_PRESET_HIGH.Location = New System.Drawing.Point(365, 10)
        Me.Button_ED_PRESET_HIGH.Name = "Button_ED_PRESET_HIGH"
        Me.Button_ED_PRESET_HIGH.Size = New System.Drawing.Size(95, 22)
        Me.Button_ED_PRESET_HIGH.TabIndex = 4702
        Me.Button_ED_PRESET_HIGH.Text = "ED HIGH"
        Me.ToolTip1.SetToolTip(Me.Button_ED_PRESET_HIGH, "Loads ED's High Preset Values")
        Me.Button_ED_PRESET_HIGH.UseCompatibleTextRendering = True
        Me.Button_ED_PRESET_HIGH.UseVisualStyleBackColor = True
        '
        'Button_ED_PRESET_MED
        '
        Me.Button_ED_PRESET_MED.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_PRESET_MED.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_PRESET_MED.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_PRESET_MED.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ED_PRESET_MED.ForeColor = System.Drawing.Color.Black
        Me.Button_ED_PRESET_MED.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ED_PRESET_MED.Location = New System.Drawing.Point(265, 10)
        Me.Button_ED_PRESET_MED.Name = "Button_ED_PRESET_MED"
        Me.Button_ED_PRESET_MED.Size = New System.Drawing.Size(95, 22)
        Me.Button_ED_PRESET_MED.TabIndex = 4701
        Me.Button_ED_PRESET_MED.Text = "ED MED"
        Me.ToolTip1.SetToolTip(Me.Button_ED_PRESET_MED, "Loads ED's Medium Preset Values")
        Me.Button_ED_PRESET_MED.UseCompatibleTextRendering = True
        Me.Button_ED_PRESET_MED.UseVisualStyleBackColor = True
        '
        'Button_ED_PRESET_LOW
        '
        Me.Button_ED_PRESET_LOW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_PRESET_LOW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_PRESET_LOW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_PRESET_LOW.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ED_PRESET_LOW.ForeColor = System.Drawing.Color.Black
        Me.Button_ED_PRESET_LOW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ED_PRESET_LOW.Location = New System.Drawing.Point(165, 10)
        Me.Button_ED_PRESET_LOW.Name = "Button_ED_PRESET_LOW"
        Me.Button_ED_PRESET_LOW.Size = New System.Drawing.Size(95, 22)
        Me.Button_ED_PRESET_LOW.TabIndex = 4700
        Me.Button_ED_PRESET_LOW.Text = "ED LOW"
        Me.ToolTip1.SetToolTip(Me.Button_ED_PRESET_LOW, "Loads ED's Low Preset Values")
        Me.Button_ED_PRESET_LOW.UseCompatibleTextRendering = True
        Me.Button_ED_PRESET_LOW.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_PRESETEDITOR_GLOBAL
        '
        Me.MetroSetLabel_PRESETEDITOR_GLOBAL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_GLOBAL.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_GLOBAL.Location = New System.Drawing.Point(15, 11)
        Me.MetroSetLabel_PRESETEDITOR_GLOBAL.Name = "MetroSetLabel_PRESETEDITOR_GLOBAL"
        Me.MetroSetLabel_PRESETEDITOR_GLOBAL.Size = New System.Drawing.Size(244, 20)
        Me.MetroSetLabel_PRESETEDITOR_GLOBAL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_GLOBAL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_GLOBAL.TabIndex = 1409
        Me.MetroSetLabel_PRESETEDITOR_GLOBAL.Text = "Global Presets Control:"
        Me.MetroSetLabel_PRESETEDITOR_GLOBAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_GLOBAL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_GLOBAL.ThemeName = "MetroLight"
        '
        'Button_EDITOR_BACKUP
        '
        Me.Button_EDITOR_BACKUP.BackColor = System.Drawing.Color.Transparent
        Me.Button_EDITOR_BACKUP.BackgroundImage = CType(resources.GetObject("Button_EDITOR_BACKUP.BackgroundImage"), System.Drawing.Image)
        Me.Button_EDITOR_BACKUP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_EDITOR_BACKUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_EDITOR_BACKUP.FlatAppearance.BorderSize = 0
        Me.Button_EDITOR_BACKUP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_EDITOR_BACKUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_EDITOR_BACKUP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_EDITOR_BACKUP.Location = New System.Drawing.Point(1137, 11)
        Me.Button_EDITOR_BACKUP.Name = "Button_EDITOR_BACKUP"
        Me.Button_EDITOR_BACKUP.Size = New System.Drawing.Size(20, 20)
        Me.Button_EDITOR_BACKUP.TabIndex = 4708
        Me.Button_EDITOR_BACKUP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_EDITOR_BACKUP, "Makes a backup of the current Options.lua file")
        Me.Button_EDITOR_BACKUP.UseVisualStyleBackColor = False
        '
        'Button_EDITOR_SAVE
        '
        Me.Button_EDITOR_SAVE.BackColor = System.Drawing.Color.Transparent
        Me.Button_EDITOR_SAVE.BackgroundImage = CType(resources.GetObject("Button_EDITOR_SAVE.BackgroundImage"), System.Drawing.Image)
        Me.Button_EDITOR_SAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_EDITOR_SAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_EDITOR_SAVE.FlatAppearance.BorderSize = 0
        Me.Button_EDITOR_SAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_EDITOR_SAVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_EDITOR_SAVE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_EDITOR_SAVE.Location = New System.Drawing.Point(1110, 11)
        Me.Button_EDITOR_SAVE.Name = "Button_EDITOR_SAVE"
        Me.Button_EDITOR_SAVE.Size = New System.Drawing.Size(20, 20)
        Me.Button_EDITOR_SAVE.TabIndex = 4707
        Me.Button_EDITOR_SAVE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_EDITOR_SAVE, "Saves Values to the Options.lua File")
        Me.Button_EDITOR_SAVE.UseVisualStyleBackColor = False
        '
        'Button_EDITOR_LOAD
        '
        Me.Button_EDITOR_LOAD.BackColor = System.Drawing.Color.Transparent
        Me.Button_EDITOR_LOAD.BackgroundImage = CType(resources.GetObject("Button_EDITOR_LOAD.BackgroundImage"), System.Drawing.Image)
        Me.Button_EDITOR_LOAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_EDITOR_LOAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_EDITOR_LOAD.FlatAppearance.BorderSize = 0
        Me.Button_EDITOR_LOAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_EDITOR_LOAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_EDITOR_LOAD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_EDITOR_LOAD.Location = New System.Drawing.Point(1083, 11)
        Me.Button_EDITOR_LOAD.Name = "Button_EDITOR_LOAD"
        Me.Button_EDITOR_LOAD.Size = New System.Drawing.Size(20, 20)
        Me.Button_EDITOR_LOAD.TabIndex = 4706
        Me.Button_EDITOR_LOAD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_EDITOR_LOAD, "Refreshes / Reloads Values from the Options.lua file")
        Me.Button_EDITOR_LOAD.UseVisualStyleBackColor = False
        '
        'PRESET_EDITOR_BOX_B
        '
        Me.PRESET_EDITOR_BOX_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PRESET_EDITOR_BOX_B.Enabled = False
        Me.PRESET_EDITOR_BOX_B.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.PRESET_EDITOR_BOX_B.Location = New System.Drawing.Point(1193, 591)
        Me.PRESET_EDITOR_BOX_B.Name = "PRESET_EDITOR_BOX_B"
        Me.PRESET_EDITOR_BOX_B.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.PRESET_EDITOR_BOX_B.Size = New System.Drawing.Size(40, 20)
        Me.PRESET_EDITOR_BOX_B.TabIndex = 8
        Me.PRESET_EDITOR_BOX_B.Text = ""
        Me.PRESET_EDITOR_BOX_B.Visible = False
        '
        'PRESET_EDITOR_BOX_A
        '
        Me.PRESET_EDITOR_BOX_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PRESET_EDITOR_BOX_A.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.PRESET_EDITOR_BOX_A.Location = New System.Drawing.Point(1193, 567)
        Me.PRESET_EDITOR_BOX_A.Name = "PRESET_EDITOR_BOX_A"
        Me.PRESET_EDITOR_BOX_A.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.PRESET_EDITOR_BOX_A.Size = New System.Drawing.Size(40, 20)
        Me.PRESET_EDITOR_BOX_A.TabIndex = 7
        Me.PRESET_EDITOR_BOX_A.Text = ""
        Me.PRESET_EDITOR_BOX_A.Visible = False
        '
        'TextBox_PRESET_EDIT_A
        '
        Me.TextBox_PRESET_EDIT_A.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TextBox_PRESET_EDIT_A.Location = New System.Drawing.Point(1193, 617)
        Me.TextBox_PRESET_EDIT_A.Multiline = True
        Me.TextBox_PRESET_EDIT_A.Name = "TextBox_PRESET_EDIT_A"
        Me.TextBox_PRESET_EDIT_A.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_PRESET_EDIT_A.TabIndex = 6
        Me.TextBox_PRESET_EDIT_A.Visible = False
        '
        'TAB_CONTROL_MAIN_SERVER_SETTINGS
        '
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_SERVER_PORT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_SERVER_PASSWORD)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_SERVER_DESC)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_SERVER_NAME)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_MAXPLYRS)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_MAXPING)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_SERVER_CUSTWRITEFOLDER)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.Button_SERV_PRESET_CMP)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.Button_SERV_PRESET_DEF)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.Button_SERV_PRESET_DED)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERVER_PRESET)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.Button_LAUNCH_WEBGUI)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.TextBox_SERVER_SETTINGS_GENERATE_DEFAULT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_PAUSECLIENT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_PAUSE_CLIENTS)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_MSNSHFL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_MSN_SHUFFLE)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_MAX_PLYRS)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.TextBox_SERVER_CLEAN)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.TextBox_IMPORT_OLD)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.TextBox_IMPORT_RAW)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.Button_SERVER_OPTIONS_BACKUP)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.Button_SERVER_OPTIONS_SAVE)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.Button_SERVER_OPTIONS_REFRESH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.TextBox_SERVER_OPTIONS_B)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.TextBox_SERVER_OPTIONS_A)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetComboBox_RESUME_MODE)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_RESUME_MODE)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_MAX_PING)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_POOL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_PLAYER_POOL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_PORT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_EVENT_CON)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_EVENTCON)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_EVENT_TOF)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_EVENTTAKEOFF)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_EVENT_CRH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_EVENTCRASH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_EVENT_KIL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_EVENTKILL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_EVENT_EJT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_EVENTEJECT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_EVENT_ROL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_EVENTROLE)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_PASS)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_DESC)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_NAME)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_PUBL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_PUBLIC)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_RADIO)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_DYNRADIO)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_TRIAL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetLabel_SERV_TRIAL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.MetroSetSwitch_SERV_PURECL)
    End Sub

End Class
