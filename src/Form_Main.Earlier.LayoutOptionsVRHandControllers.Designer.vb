Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart48()
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_MIRRORSOURCE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_VR_MASKSIZE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetTrackBar_VR_MASK_SIZE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_VRMSKSIZE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_VR_IPD)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetTrackBar_VR_IPD_DIST)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_VRIPDDIST)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_VR_PXDEN)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetTrackBar_VR_PX_DENSITY)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_VRPXLDEN)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_DCSRES_ENABLED)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_VRMIRROR)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_BLOOM_ENABLED)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_VRBLOOM)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_MASK_ENABLED)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_VRMASK)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_IPD_ENABLE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_VRIPD)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_VRCROP)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_ENABLED)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_VRENABLED)
        Me.TAB_CONTROL_OPTIONS_VR.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_VR.Name = "TAB_CONTROL_OPTIONS_VR"
        Me.TAB_CONTROL_OPTIONS_VR.Size = New System.Drawing.Size(807, 553)
        Me.TAB_CONTROL_OPTIONS_VR.TabIndex = 3
        Me.TAB_CONTROL_OPTIONS_VR.Text = "VR"
        '
        'MetroSetLabel_HANDCONTR_ZOFF_VALUE
        '
        Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE.Location = New System.Drawing.Point(687, 414)
        Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE.Name = "MetroSetLabel_HANDCONTR_ZOFF_VALUE"
        Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE.Size = New System.Drawing.Size(112, 20)
        Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE.TabIndex = 4814
        Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE.Text = "Value"
        Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_HANDCONTR_ZOFFSET
        '
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.IsDerivedStyle = True
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.Location = New System.Drawing.Point(495, 418)
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.Maximum = 20
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.Minimum = 0
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.Name = "MetroSetTrackBar_HANDCONTR_ZOFFSET"
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.Size = New System.Drawing.Size(189, 16)
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.TabIndex = 4816
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_HANDCONTR_ZOFFSET, "Hand Controller Z Axis Offset")
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.Value = 10
        Me.MetroSetTrackBar_HANDCONTR_ZOFFSET.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_HANDCONTR_ZOFF
        '
        Me.MetroSetLabel_HANDCONTR_ZOFF.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_HANDCONTR_ZOFF.IsDerivedStyle = True
        Me.MetroSetLabel_HANDCONTR_ZOFF.Location = New System.Drawing.Point(330, 414)
        Me.MetroSetLabel_HANDCONTR_ZOFF.Name = "MetroSetLabel_HANDCONTR_ZOFF"
        Me.MetroSetLabel_HANDCONTR_ZOFF.Size = New System.Drawing.Size(184, 20)
        Me.MetroSetLabel_HANDCONTR_ZOFF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HANDCONTR_ZOFF.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HANDCONTR_ZOFF.TabIndex = 4815
        Me.MetroSetLabel_HANDCONTR_ZOFF.Text = "Hand Controller Z-Offset"
        Me.MetroSetLabel_HANDCONTR_ZOFF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HANDCONTR_ZOFF.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HANDCONTR_ZOFF.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HANDCONTR_YOFF_VALUE
        '
        Me.MetroSetLabel_HANDCONTR_YOFF_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_HANDCONTR_YOFF_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_HANDCONTR_YOFF_VALUE.Location = New System.Drawing.Point(687, 389)
        Me.MetroSetLabel_HANDCONTR_YOFF_VALUE.Name = "MetroSetLabel_HANDCONTR_YOFF_VALUE"
        Me.MetroSetLabel_HANDCONTR_YOFF_VALUE.Size = New System.Drawing.Size(112, 20)
        Me.MetroSetLabel_HANDCONTR_YOFF_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HANDCONTR_YOFF_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HANDCONTR_YOFF_VALUE.TabIndex = 4811
        Me.MetroSetLabel_HANDCONTR_YOFF_VALUE.Text = "Value"
        Me.MetroSetLabel_HANDCONTR_YOFF_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HANDCONTR_YOFF_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HANDCONTR_YOFF_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_HANDCONTR_YOFFSET
        '
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.IsDerivedStyle = True
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.Location = New System.Drawing.Point(495, 393)
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.Maximum = 20
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.Minimum = 0
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.Name = "MetroSetTrackBar_HANDCONTR_YOFFSET"
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.Size = New System.Drawing.Size(189, 16)
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.TabIndex = 4813
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_HANDCONTR_YOFFSET, "Hand Controller Y Axis Offset")
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.Value = 10
        Me.MetroSetTrackBar_HANDCONTR_YOFFSET.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_HANDCONTR_YOFF
        '
        Me.MetroSetLabel_HANDCONTR_YOFF.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_HANDCONTR_YOFF.IsDerivedStyle = True
        Me.MetroSetLabel_HANDCONTR_YOFF.Location = New System.Drawing.Point(330, 389)
        Me.MetroSetLabel_HANDCONTR_YOFF.Name = "MetroSetLabel_HANDCONTR_YOFF"
        Me.MetroSetLabel_HANDCONTR_YOFF.Size = New System.Drawing.Size(184, 20)
        Me.MetroSetLabel_HANDCONTR_YOFF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HANDCONTR_YOFF.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HANDCONTR_YOFF.TabIndex = 4812
        Me.MetroSetLabel_HANDCONTR_YOFF.Text = "Hand Controller Y-Offset"
        Me.MetroSetLabel_HANDCONTR_YOFF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HANDCONTR_YOFF.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HANDCONTR_YOFF.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HANDCONTR_XOFF_VALUE
        '
        Me.MetroSetLabel_HANDCONTR_XOFF_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_HANDCONTR_XOFF_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_HANDCONTR_XOFF_VALUE.Location = New System.Drawing.Point(687, 364)
        Me.MetroSetLabel_HANDCONTR_XOFF_VALUE.Name = "MetroSetLabel_HANDCONTR_XOFF_VALUE"
        Me.MetroSetLabel_HANDCONTR_XOFF_VALUE.Size = New System.Drawing.Size(112, 20)
        Me.MetroSetLabel_HANDCONTR_XOFF_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HANDCONTR_XOFF_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HANDCONTR_XOFF_VALUE.TabIndex = 4808
        Me.MetroSetLabel_HANDCONTR_XOFF_VALUE.Text = "Value"
        Me.MetroSetLabel_HANDCONTR_XOFF_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HANDCONTR_XOFF_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HANDCONTR_XOFF_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_HANDCONTR_XOFFSET
        '
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.IsDerivedStyle = True
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.Location = New System.Drawing.Point(495, 368)
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.Maximum = 20
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.Minimum = 0
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.Name = "MetroSetTrackBar_HANDCONTR_XOFFSET"
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.Size = New System.Drawing.Size(189, 16)
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.TabIndex = 4810
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_HANDCONTR_XOFFSET, "Hand Controller X Axis Offset")
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.Value = 10
        Me.MetroSetTrackBar_HANDCONTR_XOFFSET.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_HANDCONTR_XOFF
        '
        Me.MetroSetLabel_HANDCONTR_XOFF.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_HANDCONTR_XOFF.IsDerivedStyle = True
        Me.MetroSetLabel_HANDCONTR_XOFF.Location = New System.Drawing.Point(330, 364)
        Me.MetroSetLabel_HANDCONTR_XOFF.Name = "MetroSetLabel_HANDCONTR_XOFF"
        Me.MetroSetLabel_HANDCONTR_XOFF.Size = New System.Drawing.Size(184, 20)
        Me.MetroSetLabel_HANDCONTR_XOFF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HANDCONTR_XOFF.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HANDCONTR_XOFF.TabIndex = 4809
        Me.MetroSetLabel_HANDCONTR_XOFF.Text = "Hand Controller X-Offset"
        Me.MetroSetLabel_HANDCONTR_XOFF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HANDCONTR_XOFF.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HANDCONTR_XOFF.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_HANDCONTROLLER_POINTER
        '
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.AllowDrop = True
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.CausesValidation = False
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.FormattingEnabled = True
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.IsDerivedStyle = True
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.ItemHeight = 16
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.Items.AddRange(New Object() {"Use on both hands", "Use on left hand", "Use on right hand", "No pointers"})
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.Location = New System.Drawing.Point(230, 513)
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.Name = "MetroSetComboBox_HANDCONTROLLER_POINTER"
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.TabIndex = 4807
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_HANDCONTROLLER_POINTER.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_HANDCONTROLLER_POINTER, "VR Controller Pointer Device")
        '
        'MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER
        '
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER.Location = New System.Drawing.Point(6, 514)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER.Name = "MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER.TabIndex = 4806
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER.Text = "VR Hand Controller Pointer Device"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE
        '
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.Location = New System.Drawing.Point(230, 463)
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.Name = "MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE"
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.Switched = False
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.TabIndex = 4805
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE, "Enables Mirror Crop ")
        Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT
        '
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT.Location = New System.Drawing.Point(6, 464)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT.Name = "MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT.TabIndex = 4804
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT.Text = "VR Hand Controllers Joint Throttle"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT, "Enables VR Hand Controllers Control Joint Throttles (If Disabled, Throttles Beco" &
        "me Separate Throttles)")
        '
        'MetroSetLabel_HANDCONOPTIONS
        '
        Me.MetroSetLabel_HANDCONOPTIONS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_HANDCONOPTIONS.IsDerivedStyle = True
        Me.MetroSetLabel_HANDCONOPTIONS.Location = New System.Drawing.Point(0, 341)
        Me.MetroSetLabel_HANDCONOPTIONS.Name = "MetroSetLabel_HANDCONOPTIONS"
        Me.MetroSetLabel_HANDCONOPTIONS.Size = New System.Drawing.Size(265, 18)
        Me.MetroSetLabel_HANDCONOPTIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HANDCONOPTIONS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HANDCONOPTIONS.TabIndex = 4803
        Me.MetroSetLabel_HANDCONOPTIONS.Text = "Virtual Reality Hand Controller Options"
        Me.MetroSetLabel_HANDCONOPTIONS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HANDCONOPTIONS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HANDCONOPTIONS.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_BOXMOUSE
        '
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.Location = New System.Drawing.Point(230, 303)
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.Name = "MetroSetSwitch_USER_VR_BOXMOUSE"
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.Switched = False
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.TabIndex = 4802
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_BOXMOUSE, "Enables Mouse Cursor Confinement to Sim Window")
        Me.MetroSetSwitch_USER_VR_BOXMOUSE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_BOXCURSOR
        '
        Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR.Location = New System.Drawing.Point(6, 304)
        Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR.Name = "MetroSetLabel_PRESETEDITOR_BOXCURSOR"
        Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR.TabIndex = 4801
        Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR.Text = "VR Confine Cursor to Sim Window"
        Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR.ThemeName = "MetroLight"
        '
        'MetroSetLabel_MOUSEOPTIONS
        '
        Me.MetroSetLabel_MOUSEOPTIONS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_MOUSEOPTIONS.IsDerivedStyle = True
        Me.MetroSetLabel_MOUSEOPTIONS.Location = New System.Drawing.Point(0, 256)
        Me.MetroSetLabel_MOUSEOPTIONS.Name = "MetroSetLabel_MOUSEOPTIONS"
        Me.MetroSetLabel_MOUSEOPTIONS.Size = New System.Drawing.Size(265, 18)
        Me.MetroSetLabel_MOUSEOPTIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_MOUSEOPTIONS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_MOUSEOPTIONS.TabIndex = 4800
        Me.MetroSetLabel_MOUSEOPTIONS.Text = "Virtual Reality Mouse Input Options"
        Me.MetroSetLabel_MOUSEOPTIONS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_MOUSEOPTIONS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_MOUSEOPTIONS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_MIRROROPTIONS
        '
        Me.MetroSetLabel_MIRROROPTIONS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_MIRROROPTIONS.IsDerivedStyle = True
        Me.MetroSetLabel_MIRROROPTIONS.Location = New System.Drawing.Point(0, 154)
        Me.MetroSetLabel_MIRROROPTIONS.Name = "MetroSetLabel_MIRROROPTIONS"
        Me.MetroSetLabel_MIRROROPTIONS.Size = New System.Drawing.Size(265, 18)
        Me.MetroSetLabel_MIRROROPTIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_MIRROROPTIONS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_MIRROROPTIONS.TabIndex = 4799
        Me.MetroSetLabel_MIRROROPTIONS.Text = "Virtual Reality Mirror Window Options"
        Me.MetroSetLabel_MIRROROPTIONS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_MIRROROPTIONS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_MIRROROPTIONS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HEADSETOPTIONS
        '
        Me.MetroSetLabel_HEADSETOPTIONS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_HEADSETOPTIONS.IsDerivedStyle = True
        Me.MetroSetLabel_HEADSETOPTIONS.Location = New System.Drawing.Point(0, 0)
        Me.MetroSetLabel_HEADSETOPTIONS.Name = "MetroSetLabel_HEADSETOPTIONS"
        Me.MetroSetLabel_HEADSETOPTIONS.Size = New System.Drawing.Size(239, 18)
        Me.MetroSetLabel_HEADSETOPTIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HEADSETOPTIONS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HEADSETOPTIONS.TabIndex = 4798
        Me.MetroSetLabel_HEADSETOPTIONS.Text = "Virtual Reality Graphics Options"
        Me.MetroSetLabel_HEADSETOPTIONS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HEADSETOPTIONS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HEADSETOPTIONS.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_HANDCON_GRIPONLY
        '
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.Location = New System.Drawing.Point(230, 488)
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.Name = "MetroSetSwitch_USER_VR_HANDCON_GRIPONLY"
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.Switched = False
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.TabIndex = 4797
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY, "Enables VR Hand Controllers Hand Interaction only when being Held.")
        Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_GRIP
        '
        Me.MetroSetLabel_PRESETEDITOR_GRIP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_GRIP.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_GRIP.Location = New System.Drawing.Point(6, 489)
        Me.MetroSetLabel_PRESETEDITOR_GRIP.Name = "MetroSetLabel_PRESETEDITOR_GRIP"
        Me.MetroSetLabel_PRESETEDITOR_GRIP.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_GRIP.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_GRIP.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_GRIP.TabIndex = 4796
        Me.MetroSetLabel_PRESETEDITOR_GRIP.Text = "VR Interaction w/ Grip Only"
        Me.MetroSetLabel_PRESETEDITOR_GRIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_GRIP.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_GRIP.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_HANDCON_THROTTLE
        '
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.Location = New System.Drawing.Point(230, 438)
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.Name = "MetroSetSwitch_USER_VR_HANDCON_THROTTLE"
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.Switched = False
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.TabIndex = 4795
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE, "Enables VR Hand Controllers Control Throttle")
        Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT
        '
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT.Location = New System.Drawing.Point(6, 439)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT.Name = "MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT.TabIndex = 4794
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT.Text = "VR Hand Controllers As Throttle"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_HANDCON_STICK
        '
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.Location = New System.Drawing.Point(230, 413)
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.Name = "MetroSetSwitch_USER_VR_HANDCON_STICK"
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.Switched = False
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.TabIndex = 4793
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_HANDCON_STICK, "Enables VR Hand Controllers Control Flight Stick")
        Me.MetroSetSwitch_USER_VR_HANDCON_STICK.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK
        '
        Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK.IsDerivedStyle = True
        Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK.Location = New System.Drawing.Point(6, 414)
        Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK.Name = "MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK"
        Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK.StyleManager = Me.StyleManager1
        Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK.TabIndex = 4792
        Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK.Text = "VR Hand Controllers As Stick"
        Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK.ThemeAuthor = "Narwin"
        Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_HANDCON_DEBUG
        '
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.Location = New System.Drawing.Point(230, 388)
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.Name = "MetroSetSwitch_USER_VR_HANDCON_DEBUG"
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.Switched = False
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.TabIndex = 4791
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG, "Enables VR Hand Controller Debug Display")
        Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG
        '
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG.Location = New System.Drawing.Point(6, 389)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG.Name = "MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG.TabIndex = 4790
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG.Text = "VR Hand Controllers Debug"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_HANDCON_ENABLE
        '
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.Location = New System.Drawing.Point(230, 363)
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.Name = "MetroSetSwitch_USER_VR_HANDCON_ENABLE"
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.Switched = False
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.TabIndex = 4789
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE, "Enables VR Hand Controllers")
        Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE
        '
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE.Location = New System.Drawing.Point(6, 364)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE.Name = "MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE.TabIndex = 4788
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE.Text = "VR Hand Controllers Enable"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_HMDAUDIO
        '
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.Location = New System.Drawing.Point(230, 121)
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.Name = "MetroSetSwitch_USER_VR_HMDAUDIO"
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.Switched = False
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.TabIndex = 4787
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_HMDAUDIO, "Enables Mirror Crop ")
        Me.MetroSetSwitch_USER_VR_HMDAUDIO.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_BUILTINAUDIO
        '
        Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO.Location = New System.Drawing.Point(6, 122)
        Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO.Name = "MetroSetLabel_PRESETEDITOR_BUILTINAUDIO"
        Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO.Size = New System.Drawing.Size(259, 20)
        Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO.TabIndex = 4786
        Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO.Text = "VR Use HMD Built in Audio"
        Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_VR_USEMOUSE
        '
        Me.MetroSetSwitch_USER_VR_USEMOUSE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VR_USEMOUSE.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VR_USEMOUSE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_USEMOUSE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_USEMOUSE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VR_USEMOUSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VR_USEMOUSE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_USEMOUSE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_USEMOUSE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_USEMOUSE.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VR_USEMOUSE.Location = New System.Drawing.Point(230, 278)
        Me.MetroSetSwitch_USER_VR_USEMOUSE.Name = "MetroSetSwitch_USER_VR_USEMOUSE"
        Me.MetroSetSwitch_USER_VR_USEMOUSE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VR_USEMOUSE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VR_USEMOUSE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VR_USEMOUSE.Switched = False
        Me.MetroSetSwitch_USER_VR_USEMOUSE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VR_USEMOUSE.TabIndex = 4785
        Me.MetroSetSwitch_USER_VR_USEMOUSE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VR_USEMOUSE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VR_USEMOUSE, "Enables VR Mouse Pointer")
        Me.MetroSetSwitch_USER_VR_USEMOUSE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_USEMOUSE
        '
        Me.MetroSetLabel_PRESETEDITOR_USEMOUSE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_USEMOUSE.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_USEMOUSE.Location = New System.Drawing.Point(6, 279)
        Me.MetroSetLabel_PRESETEDITOR_USEMOUSE.Name = "MetroSetLabel_PRESETEDITOR_USEMOUSE"
        Me.MetroSetLabel_PRESETEDITOR_USEMOUSE.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_USEMOUSE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_USEMOUSE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_USEMOUSE.TabIndex = 4784
        Me.MetroSetLabel_PRESETEDITOR_USEMOUSE.Text = "VR Use Mouse"
        Me.MetroSetLabel_PRESETEDITOR_USEMOUSE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_USEMOUSE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_USEMOUSE.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_VR_MIRROR_SOURCE
        '
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.AllowDrop = True
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.CausesValidation = False
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_VR_MIRROR_SOURCE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
    End Sub
End Class
