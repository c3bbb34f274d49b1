Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart49()
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.FormattingEnabled = True
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.IsDerivedStyle = True
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.ItemHeight = 16
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.Items.AddRange(New Object() {"LEFT EYE", "RIGHT EYE", "BOTH EYES"})
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.Location = New System.Drawing.Point(230, 225)
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.Name = "MetroSetComboBox_VR_MIRROR_SOURCE"
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.TabIndex = 4780
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_VR_MIRROR_SOURCE, "Sets the Mirror source")
        '
        'MetroSetLabel_PRESETEDITOR_MIRRORSOURCE
        '
        Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE.Location = New System.Drawing.Point(6, 226)
        Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE.Name = "MetroSetLabel_PRESETEDITOR_MIRRORSOURCE"
        Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE.Size = New System.Drawing.Size(178, 20)
        Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE.TabIndex = 4773
        Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE.Text = "VR Mirror Window Source"
        Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_VR_MASKSIZE
        '
        Me.MetroSetLabel_VR_MASKSIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_VR_MASKSIZE.IsDerivedStyle = True
        Me.MetroSetLabel_VR_MASKSIZE.Location = New System.Drawing.Point(645, 72)
        Me.MetroSetLabel_VR_MASKSIZE.Name = "MetroSetLabel_VR_MASKSIZE"
        Me.MetroSetLabel_VR_MASKSIZE.Size = New System.Drawing.Size(146, 20)
        Me.MetroSetLabel_VR_MASKSIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_VR_MASKSIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_VR_MASKSIZE.TabIndex = 4771
        Me.MetroSetLabel_VR_MASKSIZE.Text = "Value"
        Me.MetroSetLabel_VR_MASKSIZE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_VR_MASKSIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_VR_MASKSIZE.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_VR_MASK_SIZE
        '
        Me.MetroSetTrackBar_VR_MASK_SIZE.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_VR_MASK_SIZE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_VR_MASK_SIZE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_VR_MASK_SIZE.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_VR_MASK_SIZE.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_VR_MASK_SIZE.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_VR_MASK_SIZE.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_VR_MASK_SIZE.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_VR_MASK_SIZE.IsDerivedStyle = True
        Me.MetroSetTrackBar_VR_MASK_SIZE.Location = New System.Drawing.Point(450, 75)
        Me.MetroSetTrackBar_VR_MASK_SIZE.Maximum = 100
        Me.MetroSetTrackBar_VR_MASK_SIZE.Minimum = 10
        Me.MetroSetTrackBar_VR_MASK_SIZE.Name = "MetroSetTrackBar_VR_MASK_SIZE"
        Me.MetroSetTrackBar_VR_MASK_SIZE.Size = New System.Drawing.Size(189, 16)
        Me.MetroSetTrackBar_VR_MASK_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_VR_MASK_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_VR_MASK_SIZE.TabIndex = 4783
        Me.MetroSetTrackBar_VR_MASK_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_VR_MASK_SIZE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_VR_MASK_SIZE, "VR MSAA Mask Size")
        Me.MetroSetTrackBar_VR_MASK_SIZE.Value = 35
        Me.MetroSetTrackBar_VR_MASK_SIZE.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_VRMSKSIZE
        '
        Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE.Location = New System.Drawing.Point(330, 72)
        Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE.Name = "MetroSetLabel_PRESETEDITOR_VRMSKSIZE"
        Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE.Size = New System.Drawing.Size(121, 20)
        Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE.TabIndex = 4772
        Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE.Text = "VR Mask Size"
        Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_VR_IPD
        '
        Me.MetroSetLabel_VR_IPD.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_VR_IPD.IsDerivedStyle = True
        Me.MetroSetLabel_VR_IPD.Location = New System.Drawing.Point(645, 47)
        Me.MetroSetLabel_VR_IPD.Name = "MetroSetLabel_VR_IPD"
        Me.MetroSetLabel_VR_IPD.Size = New System.Drawing.Size(146, 20)
        Me.MetroSetLabel_VR_IPD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_VR_IPD.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_VR_IPD.TabIndex = 4769
        Me.MetroSetLabel_VR_IPD.Text = "Value"
        Me.MetroSetLabel_VR_IPD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_VR_IPD.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_VR_IPD.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_VR_IPD_DIST
        '
        Me.MetroSetTrackBar_VR_IPD_DIST.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_VR_IPD_DIST.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_VR_IPD_DIST.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_VR_IPD_DIST.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_VR_IPD_DIST.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_VR_IPD_DIST.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_VR_IPD_DIST.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_VR_IPD_DIST.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_VR_IPD_DIST.IsDerivedStyle = True
        Me.MetroSetTrackBar_VR_IPD_DIST.Location = New System.Drawing.Point(450, 50)
        Me.MetroSetTrackBar_VR_IPD_DIST.Maximum = 750
        Me.MetroSetTrackBar_VR_IPD_DIST.Minimum = 550
        Me.MetroSetTrackBar_VR_IPD_DIST.Name = "MetroSetTrackBar_VR_IPD_DIST"
        Me.MetroSetTrackBar_VR_IPD_DIST.Size = New System.Drawing.Size(189, 16)
        Me.MetroSetTrackBar_VR_IPD_DIST.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_VR_IPD_DIST.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_VR_IPD_DIST.TabIndex = 4782
        Me.MetroSetTrackBar_VR_IPD_DIST.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_VR_IPD_DIST.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_VR_IPD_DIST, "VR IPD Distance")
        Me.MetroSetTrackBar_VR_IPD_DIST.Value = 635
        Me.MetroSetTrackBar_VR_IPD_DIST.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_VRIPDDIST
        '
        Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST.Location = New System.Drawing.Point(330, 47)
        Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST.Name = "MetroSetLabel_PRESETEDITOR_VRIPDDIST"
        Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST.Size = New System.Drawing.Size(121, 20)
        Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST.TabIndex = 4770
        Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST.Text = "VR IPD Distance"
        Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST.ThemeName = "MetroLight"
        '
        'MetroSetLabel_VR_PXDEN
        '
        Me.MetroSetLabel_VR_PXDEN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_VR_PXDEN.IsDerivedStyle = True
        Me.MetroSetLabel_VR_PXDEN.Location = New System.Drawing.Point(645, 22)
        Me.MetroSetLabel_VR_PXDEN.Name = "MetroSetLabel_VR_PXDEN"
        Me.MetroSetLabel_VR_PXDEN.Size = New System.Drawing.Size(146, 20)
        Me.MetroSetLabel_VR_PXDEN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_VR_PXDEN.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_VR_PXDEN.TabIndex = 4767
        Me.MetroSetLabel_VR_PXDEN.Text = "Value"
        Me.MetroSetLabel_VR_PXDEN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_VR_PXDEN.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_VR_PXDEN.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_VR_PX_DENSITY
        '
        Me.MetroSetTrackBar_VR_PX_DENSITY.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_VR_PX_DENSITY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_VR_PX_DENSITY.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_VR_PX_DENSITY.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_VR_PX_DENSITY.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_VR_PX_DENSITY.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_VR_PX_DENSITY.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_VR_PX_DENSITY.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_VR_PX_DENSITY.IsDerivedStyle = True
        Me.MetroSetTrackBar_VR_PX_DENSITY.Location = New System.Drawing.Point(450, 24)
        Me.MetroSetTrackBar_VR_PX_DENSITY.Maximum = 25
        Me.MetroSetTrackBar_VR_PX_DENSITY.Minimum = 5
        Me.MetroSetTrackBar_VR_PX_DENSITY.Name = "MetroSetTrackBar_VR_PX_DENSITY"
        Me.MetroSetTrackBar_VR_PX_DENSITY.Size = New System.Drawing.Size(189, 16)
        Me.MetroSetTrackBar_VR_PX_DENSITY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_VR_PX_DENSITY.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_VR_PX_DENSITY.TabIndex = 4781
        Me.MetroSetTrackBar_VR_PX_DENSITY.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_VR_PX_DENSITY.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_VR_PX_DENSITY, "VR Pixel Density")
        Me.MetroSetTrackBar_VR_PX_DENSITY.Value = 10
        Me.MetroSetTrackBar_VR_PX_DENSITY.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_VRPXLDEN
        '
        Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN.Location = New System.Drawing.Point(330, 22)
        Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN.Name = "MetroSetLabel_PRESETEDITOR_VRPXLDEN"
        Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN.Size = New System.Drawing.Size(121, 20)
        Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN.TabIndex = 4768
        Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN.Text = "VR Pixel Density"
        Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_DCSRES_ENABLED
        '
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.Location = New System.Drawing.Point(230, 175)
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.Name = "MetroSetSwitch_USER_VR_DCSRES_ENABLED"
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.Switched = False
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.TabIndex = 4778
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED, "Enables VR Mirror to be same resolution as DCS resolution")
        Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_VRMIRROR
        '
        Me.MetroSetLabel_PRESETEDITOR_VRMIRROR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_VRMIRROR.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_VRMIRROR.Location = New System.Drawing.Point(6, 176)
        Me.MetroSetLabel_PRESETEDITOR_VRMIRROR.Name = "MetroSetLabel_PRESETEDITOR_VRMIRROR"
        Me.MetroSetLabel_PRESETEDITOR_VRMIRROR.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_VRMIRROR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_VRMIRROR.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_VRMIRROR.TabIndex = 4766
        Me.MetroSetLabel_PRESETEDITOR_VRMIRROR.Text = "VR Mirror Use Sim Resolution"
        Me.MetroSetLabel_PRESETEDITOR_VRMIRROR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_VRMIRROR.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_VRMIRROR.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_BLOOM_ENABLED
        '
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.Location = New System.Drawing.Point(230, 96)
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.Name = "MetroSetSwitch_USER_VR_BLOOM_ENABLED"
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.Switched = False
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.TabIndex = 4777
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED, "Enables VR Bloom")
        Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_VRBLOOM
        '
        Me.MetroSetLabel_PRESETEDITOR_VRBLOOM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_VRBLOOM.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_VRBLOOM.Location = New System.Drawing.Point(6, 97)
        Me.MetroSetLabel_PRESETEDITOR_VRBLOOM.Name = "MetroSetLabel_PRESETEDITOR_VRBLOOM"
        Me.MetroSetLabel_PRESETEDITOR_VRBLOOM.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_VRBLOOM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_VRBLOOM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_VRBLOOM.TabIndex = 4765
        Me.MetroSetLabel_PRESETEDITOR_VRBLOOM.Text = "VR Bloom Enabled"
        Me.MetroSetLabel_PRESETEDITOR_VRBLOOM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_VRBLOOM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_VRBLOOM.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_MASK_ENABLED
        '
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.Location = New System.Drawing.Point(230, 71)
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.Name = "MetroSetSwitch_USER_VR_MASK_ENABLED"
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.Switched = False
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.TabIndex = 4776
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_MASK_ENABLED, "Enables the MSAA Mask")
        Me.MetroSetSwitch_USER_VR_MASK_ENABLED.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_VRMASK
        '
        Me.MetroSetLabel_PRESETEDITOR_VRMASK.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_VRMASK.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_VRMASK.Location = New System.Drawing.Point(6, 72)
        Me.MetroSetLabel_PRESETEDITOR_VRMASK.Name = "MetroSetLabel_PRESETEDITOR_VRMASK"
        Me.MetroSetLabel_PRESETEDITOR_VRMASK.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_VRMASK.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_VRMASK.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_VRMASK.TabIndex = 4764
        Me.MetroSetLabel_PRESETEDITOR_VRMASK.Text = "VR HMD MSAA Mask"
        Me.MetroSetLabel_PRESETEDITOR_VRMASK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_VRMASK.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_VRMASK.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_IPD_ENABLE
        '
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.Location = New System.Drawing.Point(230, 46)
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.Name = "MetroSetSwitch_USER_VR_IPD_ENABLE"
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.Switched = False
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.TabIndex = 4775
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_IPD_ENABLE, "Enables Custom IPD")
        Me.MetroSetSwitch_USER_VR_IPD_ENABLE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_VRIPD
        '
        Me.MetroSetLabel_PRESETEDITOR_VRIPD.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_VRIPD.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_VRIPD.Location = New System.Drawing.Point(6, 47)
        Me.MetroSetLabel_PRESETEDITOR_VRIPD.Name = "MetroSetLabel_PRESETEDITOR_VRIPD"
        Me.MetroSetLabel_PRESETEDITOR_VRIPD.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_VRIPD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_VRIPD.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_VRIPD.TabIndex = 4763
        Me.MetroSetLabel_PRESETEDITOR_VRIPD.Text = "VR Headset Custom IPD Enable"
        Me.MetroSetLabel_PRESETEDITOR_VRIPD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_VRIPD.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_VRIPD.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED
        '
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.Location = New System.Drawing.Point(230, 200)
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.Name = "MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED"
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.Switched = False
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.TabIndex = 4779
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED, "Enables Mirror Crop ")
        Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_VRCROP
        '
        Me.MetroSetLabel_PRESETEDITOR_VRCROP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_VRCROP.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_VRCROP.Location = New System.Drawing.Point(6, 201)
        Me.MetroSetLabel_PRESETEDITOR_VRCROP.Name = "MetroSetLabel_PRESETEDITOR_VRCROP"
        Me.MetroSetLabel_PRESETEDITOR_VRCROP.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_VRCROP.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_VRCROP.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_VRCROP.TabIndex = 4762
        Me.MetroSetLabel_PRESETEDITOR_VRCROP.Text = "VR Mirror Horizontal Crop"
        Me.MetroSetLabel_PRESETEDITOR_VRCROP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_VRCROP.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_VRCROP.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_ENABLED
        '
        Me.MetroSetSwitch_USER_VR_ENABLED.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_ENABLED.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_ENABLED.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_ENABLED.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_ENABLED.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_ENABLED.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_ENABLED.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_ENABLED.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_ENABLED.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_ENABLED.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_ENABLED.Location = New System.Drawing.Point(230, 21)
        Me.MetroSetSwitch_USER_VR_ENABLED.Name = "MetroSetSwitch_USER_VR_ENABLED"
        Me.MetroSetSwitch_USER_VR_ENABLED.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_ENABLED.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_ENABLED.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_ENABLED.Switched = False
        Me.MetroSetSwitch_USER_VR_ENABLED.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_ENABLED.TabIndex = 4774
        Me.MetroSetSwitch_USER_VR_ENABLED.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_ENABLED.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_ENABLED, "Enables VR Rendering")
        Me.MetroSetSwitch_USER_VR_ENABLED.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_VRENABLED
        '
        Me.MetroSetLabel_PRESETEDITOR_VRENABLED.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_VRENABLED.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_VRENABLED.Location = New System.Drawing.Point(6, 22)
        Me.MetroSetLabel_PRESETEDITOR_VRENABLED.Name = "MetroSetLabel_PRESETEDITOR_VRENABLED"
        Me.MetroSetLabel_PRESETEDITOR_VRENABLED.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_VRENABLED.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_VRENABLED.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_VRENABLED.TabIndex = 4761
        Me.MetroSetLabel_PRESETEDITOR_VRENABLED.Text = "Virtual Reality Headset Enabled"
        Me.MetroSetLabel_PRESETEDITOR_VRENABLED.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_VRENABLED.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_VRENABLED.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_OPTIONS_VIEWS
        '
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_OVERLAY_COMPASS_TAPE)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_OVERLAY_TAC_MAP)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_OVERLAY_AC_MODE)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_OVERLAY_COMPASS_TAPE)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_OVERLAY_TAC_MAP)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_OVERLAY_AC_MODE)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_OVERLAYS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetComboBox_CAMERA_THEATERMEAS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetComboBox_CAMERA_THEATERCOORDS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetComboBox_CAMERA_UNITLABELS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetComboBox_CAMERA_THEATERICONS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetComboBox_CAMERA_THEATERFILTER)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_MAPDRAW)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_MAPDRAW)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_MAPVIEW)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_PILOTPADLOCK)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_PILOTSNAPVIEWS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_PILOTSTICK)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_PILOTBODY)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_PILOTHEAD)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_PILOTRECON)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_PILOTSNAPVIEWS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_PILOTPADLOCK)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_PILOTSTICK)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_PILOTBODY)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_PILOTHEAD)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_RECONMODE)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_PITVIEW)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetComboBox_CAMERA_AVIONICS_LANG)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_STATUSBAR)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_RTBDA)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_MINIHUD)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_INPUT)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_CHAT)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_AVIONICS_LANG)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_STATUSBAR)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_RBDAI)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_MINIHUD)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_INPUTWIN)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_CHATWIN)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_WINDOWS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetComboBox_CAMERA_EXTVIEWFX)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_F10VIEW)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_F11VIEW)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_F5VIEW)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_HDTREXT)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_SPCEXT)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetSwitch_CAMERA_PLYEXT)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_EXTERNALFX)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_FREEVIEW)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_AWACS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_NEARESTAC)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_EXTVIEWTRACKIR)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_SPECTATOREXTVIEWS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_EXTERNALVIEWS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERAS_EXTCONTROLS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_THEATER_FILTER)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_UNITLABELS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_THEATERICONS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_LATLONG)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Controls.Add(Me.MetroSetLabel_CAMERA_MEASUNITS)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_VIEWS.Name = "TAB_CONTROL_OPTIONS_VIEWS"
        Me.TAB_CONTROL_OPTIONS_VIEWS.Size = New System.Drawing.Size(807, 553)
        Me.TAB_CONTROL_OPTIONS_VIEWS.TabIndex = 4
        Me.TAB_CONTROL_OPTIONS_VIEWS.Text = "Cameras / Views"
        '
        'MetroSetComboBox_CAMERA_THEATERMEAS
        '
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.AllowDrop = True
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.CausesValidation = False
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.FormattingEnabled = True
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.IsDerivedStyle = True
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.ItemHeight = 16
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.Items.AddRange(New Object() {"IMPERIAL", "METRIC"})
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.Location = New System.Drawing.Point(674, 328)
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.Name = "MetroSetComboBox_CAMERA_THEATERMEAS"
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.Size = New System.Drawing.Size(110, 22)
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.TabIndex = 5140
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_CAMERA_THEATERMEAS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_CAMERA_THEATERMEAS, "Sets Avionics Language")
        '
        'MetroSetComboBox_CAMERA_THEATERCOORDS
        '
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.AllowDrop = True
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.CausesValidation = False
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.FormattingEnabled = True
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.IsDerivedStyle = True
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.ItemHeight = 16
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.Items.AddRange(New Object() {"Lat Long Standard", "Lat Long Decimal Minutes", "Lat Long Precise", "MGRS Grid", "Metric"})
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.Location = New System.Drawing.Point(674, 303)
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.Name = "MetroSetComboBox_CAMERA_THEATERCOORDS"
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.Size = New System.Drawing.Size(110, 22)
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.TabIndex = 5138
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_CAMERA_THEATERCOORDS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_CAMERA_THEATERCOORDS, "Sets Avionics Language")
        '
        'MetroSetComboBox_CAMERA_UNITLABELS
        '
        Me.MetroSetComboBox_CAMERA_UNITLABELS.AllowDrop = True
        Me.MetroSetComboBox_CAMERA_UNITLABELS.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_UNITLABELS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_CAMERA_UNITLABELS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_UNITLABELS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_UNITLABELS.CausesValidation = False
        Me.MetroSetComboBox_CAMERA_UNITLABELS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_CAMERA_UNITLABELS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_UNITLABELS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_UNITLABELS.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_UNITLABELS.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_CAMERA_UNITLABELS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_CAMERA_UNITLABELS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_CAMERA_UNITLABELS.FormattingEnabled = True
        Me.MetroSetComboBox_CAMERA_UNITLABELS.IsDerivedStyle = True
        Me.MetroSetComboBox_CAMERA_UNITLABELS.ItemHeight = 16
        Me.MetroSetComboBox_CAMERA_UNITLABELS.Items.AddRange(New Object() {"FULL LABELS", "ABBREVIATED", "SYMBOL ONLY", "DOT NEUTRAL", "NO LABELS"})
        Me.MetroSetComboBox_CAMERA_UNITLABELS.Location = New System.Drawing.Point(674, 148)
        Me.MetroSetComboBox_CAMERA_UNITLABELS.Name = "MetroSetComboBox_CAMERA_UNITLABELS"
        Me.MetroSetComboBox_CAMERA_UNITLABELS.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_UNITLABELS.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_CAMERA_UNITLABELS.Size = New System.Drawing.Size(110, 22)
        Me.MetroSetComboBox_CAMERA_UNITLABELS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_CAMERA_UNITLABELS.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_CAMERA_UNITLABELS.TabIndex = 5137
        Me.MetroSetComboBox_CAMERA_UNITLABELS.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_CAMERA_UNITLABELS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_CAMERA_UNITLABELS, "Sets Avionics Language")
        '
        'MetroSetComboBox_CAMERA_THEATERICONS
        '
        Me.MetroSetComboBox_CAMERA_THEATERICONS.AllowDrop = True
        Me.MetroSetComboBox_CAMERA_THEATERICONS.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERICONS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_CAMERA_THEATERICONS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERICONS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERICONS.CausesValidation = False
        Me.MetroSetComboBox_CAMERA_THEATERICONS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_CAMERA_THEATERICONS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERICONS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERICONS.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERICONS.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_CAMERA_THEATERICONS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_CAMERA_THEATERICONS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_CAMERA_THEATERICONS.FormattingEnabled = True
        Me.MetroSetComboBox_CAMERA_THEATERICONS.IsDerivedStyle = True
        Me.MetroSetComboBox_CAMERA_THEATERICONS.ItemHeight = 16
        Me.MetroSetComboBox_CAMERA_THEATERICONS.Items.AddRange(New Object() {"NATO", "RUSSIAN"})
        Me.MetroSetComboBox_CAMERA_THEATERICONS.Location = New System.Drawing.Point(674, 278)
        Me.MetroSetComboBox_CAMERA_THEATERICONS.Name = "MetroSetComboBox_CAMERA_THEATERICONS"
        Me.MetroSetComboBox_CAMERA_THEATERICONS.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERICONS.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_CAMERA_THEATERICONS.Size = New System.Drawing.Size(110, 22)
        Me.MetroSetComboBox_CAMERA_THEATERICONS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_CAMERA_THEATERICONS.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_CAMERA_THEATERICONS.TabIndex = 5136
        Me.MetroSetComboBox_CAMERA_THEATERICONS.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_CAMERA_THEATERICONS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_CAMERA_THEATERICONS, "Sets Avionics Language")
        '
        'MetroSetComboBox_CAMERA_THEATERFILTER
        '
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.AllowDrop = True
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.CausesValidation = False
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.FormattingEnabled = True
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.IsDerivedStyle = True
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.ItemHeight = 16
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.Items.AddRange(New Object() {"All Units", "Allies Only", "Fog Of War", "My Aircraft", "Map Only"})
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.Location = New System.Drawing.Point(674, 253)
        Me.MetroSetComboBox_CAMERA_THEATERFILTER.Name = "MetroSetComboBox_CAMERA_THEATERFILTER"
    End Sub

End Class
