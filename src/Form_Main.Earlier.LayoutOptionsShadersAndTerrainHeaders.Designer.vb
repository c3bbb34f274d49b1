Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart46()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        '
        'MetroSetTrackBar_BLUR_AMOUNT
        '
        Me.MetroSetTrackBar_BLUR_AMOUNT.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_BLUR_AMOUNT.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_BLUR_AMOUNT.IsDerivedStyle = True
        Me.MetroSetTrackBar_BLUR_AMOUNT.Location = New System.Drawing.Point(230, 372)
        Me.MetroSetTrackBar_BLUR_AMOUNT.Maximum = 30
        Me.MetroSetTrackBar_BLUR_AMOUNT.Minimum = 10
        Me.MetroSetTrackBar_BLUR_AMOUNT.Name = "MetroSetTrackBar_BLUR_AMOUNT"
        Me.MetroSetTrackBar_BLUR_AMOUNT.Size = New System.Drawing.Size(166, 16)
        Me.MetroSetTrackBar_BLUR_AMOUNT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_BLUR_AMOUNT.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_BLUR_AMOUNT.TabIndex = 5082
        Me.MetroSetTrackBar_BLUR_AMOUNT.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_BLUR_AMOUNT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_BLUR_AMOUNT, "Sets the Motion Blur Amount (Avg to Large FPS Hit)(Increases Shader Load)")
        Me.MetroSetTrackBar_BLUR_AMOUNT.Value = 9
        Me.MetroSetTrackBar_BLUR_AMOUNT.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_BLUR_AMOUNT
        '
        Me.MetroSetLabel_BLUR_AMOUNT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_BLUR_AMOUNT.IsDerivedStyle = True
        Me.MetroSetLabel_BLUR_AMOUNT.Location = New System.Drawing.Point(6, 369)
        Me.MetroSetLabel_BLUR_AMOUNT.Name = "MetroSetLabel_BLUR_AMOUNT"
        Me.MetroSetLabel_BLUR_AMOUNT.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_BLUR_AMOUNT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_BLUR_AMOUNT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_BLUR_AMOUNT.TabIndex = 5081
        Me.MetroSetLabel_BLUR_AMOUNT.Text = "Ext. Motion Blur Amount"
        Me.MetroSetLabel_BLUR_AMOUNT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_BLUR_AMOUNT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_BLUR_AMOUNT.ThemeName = "MetroLight"
        '
        'MetroSetLabel_BLUR_AMOUNT_VALUE
        '
        Me.MetroSetLabel_BLUR_AMOUNT_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_BLUR_AMOUNT_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_BLUR_AMOUNT_VALUE.Location = New System.Drawing.Point(400, 369)
        Me.MetroSetLabel_BLUR_AMOUNT_VALUE.Name = "MetroSetLabel_BLUR_AMOUNT_VALUE"
        Me.MetroSetLabel_BLUR_AMOUNT_VALUE.Size = New System.Drawing.Size(56, 20)
        Me.MetroSetLabel_BLUR_AMOUNT_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_BLUR_AMOUNT_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_BLUR_AMOUNT_VALUE.TabIndex = 5083
        Me.MetroSetLabel_BLUR_AMOUNT_VALUE.Text = "Value"
        Me.MetroSetLabel_BLUR_AMOUNT_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_BLUR_AMOUNT_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_BLUR_AMOUNT_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_MOTION_BLUR
        '
        Me.MetroSetComboBox_MOTION_BLUR.AllowDrop = True
        Me.MetroSetComboBox_MOTION_BLUR.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_MOTION_BLUR.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_MOTION_BLUR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_MOTION_BLUR.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_MOTION_BLUR.CausesValidation = False
        Me.MetroSetComboBox_MOTION_BLUR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_MOTION_BLUR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_MOTION_BLUR.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_MOTION_BLUR.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_MOTION_BLUR.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_MOTION_BLUR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_MOTION_BLUR.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_MOTION_BLUR.FormattingEnabled = True
        Me.MetroSetComboBox_MOTION_BLUR.IsDerivedStyle = True
        Me.MetroSetComboBox_MOTION_BLUR.ItemHeight = 16
        Me.MetroSetComboBox_MOTION_BLUR.Items.AddRange(New Object() {"DISABLED", "LOW", "HIGH", "ENABLED"})
        Me.MetroSetComboBox_MOTION_BLUR.Location = New System.Drawing.Point(230, 342)
        Me.MetroSetComboBox_MOTION_BLUR.Name = "MetroSetComboBox_MOTION_BLUR"
        Me.MetroSetComboBox_MOTION_BLUR.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_MOTION_BLUR.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_MOTION_BLUR.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_MOTION_BLUR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_MOTION_BLUR.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_MOTION_BLUR.TabIndex = 4767
        Me.MetroSetComboBox_MOTION_BLUR.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_MOTION_BLUR.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_MOTION_BLUR, "Sets Motion Blur / Quality (Avg to Large FPS Hit)(Increases Shader Load)")
        '
        'MetroSetComboBox_USER_TRNSHD
        '
        Me.MetroSetComboBox_USER_TRNSHD.AllowDrop = True
        Me.MetroSetComboBox_USER_TRNSHD.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNSHD.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_TRNSHD.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNSHD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNSHD.CausesValidation = False
        Me.MetroSetComboBox_USER_TRNSHD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_TRNSHD.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNSHD.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNSHD.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNSHD.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_TRNSHD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_TRNSHD.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_TRNSHD.FormattingEnabled = True
        Me.MetroSetComboBox_USER_TRNSHD.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_TRNSHD.ItemHeight = 16
        Me.MetroSetComboBox_USER_TRNSHD.Items.AddRange(New Object() {"DISABLED", "FLAT", "ENABLED"})
        Me.MetroSetComboBox_USER_TRNSHD.Location = New System.Drawing.Point(230, 46)
        Me.MetroSetComboBox_USER_TRNSHD.Name = "MetroSetComboBox_USER_TRNSHD"
        Me.MetroSetComboBox_USER_TRNSHD.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNSHD.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_TRNSHD.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_USER_TRNSHD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_TRNSHD.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_TRNSHD.TabIndex = 4766
        Me.MetroSetComboBox_USER_TRNSHD.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_TRNSHD.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_TRNSHD, "Sets Terrain Shadows / Quality (Avg to Large FPS Hit)(Increases Render Load)")
        '
        'MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS.Location = New System.Drawing.Point(6, 47)
        Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS.Name = "MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS"
        Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS.TabIndex = 4764
        Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS.Text = "Terrain Shadows Mode"
        Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_SHADOWS
        '
        Me.MetroSetComboBox_USER_SHADOWS.AllowDrop = True
        Me.MetroSetComboBox_USER_SHADOWS.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_SHADOWS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_SHADOWS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_SHADOWS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_SHADOWS.CausesValidation = False
        Me.MetroSetComboBox_USER_SHADOWS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_SHADOWS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_SHADOWS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_SHADOWS.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_SHADOWS.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_SHADOWS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_SHADOWS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_SHADOWS.FormattingEnabled = True
        Me.MetroSetComboBox_USER_SHADOWS.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_SHADOWS.ItemHeight = 16
        Me.MetroSetComboBox_USER_SHADOWS.Items.AddRange(New Object() {"DISABLED", "FLAT", "LOW", "MEDIUM", "HIGH", "ULTRA"})
        Me.MetroSetComboBox_USER_SHADOWS.Location = New System.Drawing.Point(230, 21)
        Me.MetroSetComboBox_USER_SHADOWS.Name = "MetroSetComboBox_USER_SHADOWS"
        Me.MetroSetComboBox_USER_SHADOWS.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_SHADOWS.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_SHADOWS.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_USER_SHADOWS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_SHADOWS.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_SHADOWS.TabIndex = 4765
        Me.MetroSetComboBox_USER_SHADOWS.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_SHADOWS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_SHADOWS, "Sets Object Shadows / Quality (Avg to Large FPS Hit)(Increases Render Load)")
        '
        'MetroSetLabel_PRESETEDITOR_SHADOWS
        '
        Me.MetroSetLabel_PRESETEDITOR_SHADOWS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_SHADOWS.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_SHADOWS.Location = New System.Drawing.Point(6, 22)
        Me.MetroSetLabel_PRESETEDITOR_SHADOWS.Name = "MetroSetLabel_PRESETEDITOR_SHADOWS"
        Me.MetroSetLabel_PRESETEDITOR_SHADOWS.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_SHADOWS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_SHADOWS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_SHADOWS.TabIndex = 4763
        Me.MetroSetLabel_PRESETEDITOR_SHADOWS.Text = "Object Shadows Quality"
        Me.MetroSetLabel_PRESETEDITOR_SHADOWS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_SHADOWS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_SHADOWS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESETEDITOR_MOTIONBLUR
        '
        Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR.Location = New System.Drawing.Point(6, 343)
        Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR.Name = "MetroSetLabel_PRESETEDITOR_MOTIONBLUR"
        Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR.TabIndex = 4762
        Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR.Text = "Ext. Camera Motion Blur"
        Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_DOF
        '
        Me.MetroSetComboBox_USER_DOF.AllowDrop = True
        Me.MetroSetComboBox_USER_DOF.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_DOF.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_DOF.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_DOF.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_DOF.CausesValidation = False
        Me.MetroSetComboBox_USER_DOF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_DOF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_DOF.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_DOF.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_DOF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_DOF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_DOF.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_DOF.FormattingEnabled = True
        Me.MetroSetComboBox_USER_DOF.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_DOF.ItemHeight = 16
        Me.MetroSetComboBox_USER_DOF.Items.AddRange(New Object() {"DISABLED", "BOKEH", "SIMPLE"})
        Me.MetroSetComboBox_USER_DOF.Location = New System.Drawing.Point(230, 292)
        Me.MetroSetComboBox_USER_DOF.Name = "MetroSetComboBox_USER_DOF"
        Me.MetroSetComboBox_USER_DOF.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_DOF.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_DOF.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_USER_DOF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_DOF.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_DOF.TabIndex = 4761
        Me.MetroSetComboBox_USER_DOF.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_DOF.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_DOF, "Sets Depth of Field / Quality (Small to Avg FPS Hit)(Increases Shader Load)")
        '
        'MetroSetLabel_PRESETEDITOR_DOF
        '
        Me.MetroSetLabel_PRESETEDITOR_DOF.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_DOF.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_DOF.Location = New System.Drawing.Point(6, 293)
        Me.MetroSetLabel_PRESETEDITOR_DOF.Name = "MetroSetLabel_PRESETEDITOR_DOF"
        Me.MetroSetLabel_PRESETEDITOR_DOF.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_DOF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_DOF.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_DOF.TabIndex = 4758
        Me.MetroSetLabel_PRESETEDITOR_DOF.Text = "Depth of Field / Quality"
        Me.MetroSetLabel_PRESETEDITOR_DOF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_DOF.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_DOF.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_LENSEFFECT
        '
        Me.MetroSetComboBox_USER_LENSEFFECT.AllowDrop = True
        Me.MetroSetComboBox_USER_LENSEFFECT.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_LENSEFFECT.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_LENSEFFECT.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_LENSEFFECT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_LENSEFFECT.CausesValidation = False
        Me.MetroSetComboBox_USER_LENSEFFECT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_LENSEFFECT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_LENSEFFECT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_LENSEFFECT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_LENSEFFECT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_LENSEFFECT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_LENSEFFECT.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_LENSEFFECT.FormattingEnabled = True
        Me.MetroSetComboBox_USER_LENSEFFECT.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_LENSEFFECT.ItemHeight = 16
        Me.MetroSetComboBox_USER_LENSEFFECT.Items.AddRange(New Object() {"DISABLED", "DIRT", "FLARE", "DIRT+FLARE"})
        Me.MetroSetComboBox_USER_LENSEFFECT.Location = New System.Drawing.Point(230, 317)
        Me.MetroSetComboBox_USER_LENSEFFECT.Name = "MetroSetComboBox_USER_LENSEFFECT"
        Me.MetroSetComboBox_USER_LENSEFFECT.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_LENSEFFECT.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_LENSEFFECT.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_USER_LENSEFFECT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_LENSEFFECT.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_LENSEFFECT.TabIndex = 4760
        Me.MetroSetComboBox_USER_LENSEFFECT.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_LENSEFFECT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_LENSEFFECT, "Sets Lens Effects Mode (Small to Avg FPS Hit)(Increases Shader Load)")
        '
        'MetroSetLabel_PRESETEDITOR_LENSEFFECT
        '
        Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT.Location = New System.Drawing.Point(6, 318)
        Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT.Name = "MetroSetLabel_PRESETEDITOR_LENSEFFECT"
        Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT.TabIndex = 4757
        Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT.Text = "Ext. Camera Lens Effects"
        Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_HEATBLUR
        '
        Me.MetroSetComboBox_USER_HEATBLUR.AllowDrop = True
        Me.MetroSetComboBox_USER_HEATBLUR.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_HEATBLUR.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_HEATBLUR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_HEATBLUR.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_HEATBLUR.CausesValidation = False
        Me.MetroSetComboBox_USER_HEATBLUR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_HEATBLUR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_HEATBLUR.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_HEATBLUR.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_HEATBLUR.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_HEATBLUR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_HEATBLUR.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_HEATBLUR.FormattingEnabled = True
        Me.MetroSetComboBox_USER_HEATBLUR.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_HEATBLUR.ItemHeight = 16
        Me.MetroSetComboBox_USER_HEATBLUR.Items.AddRange(New Object() {"DISABLED", "LOW", "HIGH"})
        Me.MetroSetComboBox_USER_HEATBLUR.Location = New System.Drawing.Point(230, 267)
        Me.MetroSetComboBox_USER_HEATBLUR.Name = "MetroSetComboBox_USER_HEATBLUR"
        Me.MetroSetComboBox_USER_HEATBLUR.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_HEATBLUR.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_HEATBLUR.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_USER_HEATBLUR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_HEATBLUR.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_HEATBLUR.TabIndex = 4759
        Me.MetroSetComboBox_USER_HEATBLUR.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_HEATBLUR.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_HEATBLUR, "Sets Heat Blur / Quality (Small to Avg FPS Hit)(Increases Shader Load)")
        '
        'MetroSetLabel_PRESETEDITOR_HEATBLUR
        '
        Me.MetroSetLabel_PRESETEDITOR_HEATBLUR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_HEATBLUR.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_HEATBLUR.Location = New System.Drawing.Point(6, 268)
        Me.MetroSetLabel_PRESETEDITOR_HEATBLUR.Name = "MetroSetLabel_PRESETEDITOR_HEATBLUR"
        Me.MetroSetLabel_PRESETEDITOR_HEATBLUR.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_HEATBLUR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_HEATBLUR.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_HEATBLUR.TabIndex = 4756
        Me.MetroSetLabel_PRESETEDITOR_HEATBLUR.Text = "Heat Blur Effect / Quality"
        Me.MetroSetLabel_PRESETEDITOR_HEATBLUR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_HEATBLUR.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_HEATBLUR.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_BLUR_FLAT_SHADOWS
        '
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.IsDerivedStyle = True
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.Location = New System.Drawing.Point(230, 121)
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.Name = "MetroSetSwitch_BLUR_FLAT_SHADOWS"
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.Switched = False
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.TabIndex = 4755
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_BLUR_FLAT_SHADOWS, "Enables Flat Shadows Blur (Avg FPS Hit)(Increases Shader Load)")
        Me.MetroSetSwitch_BLUR_FLAT_SHADOWS.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_BLUR_FLAT_SHADOWS
        '
        Me.MetroSetLabel_BLUR_FLAT_SHADOWS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_BLUR_FLAT_SHADOWS.IsDerivedStyle = True
        Me.MetroSetLabel_BLUR_FLAT_SHADOWS.Location = New System.Drawing.Point(6, 122)
        Me.MetroSetLabel_BLUR_FLAT_SHADOWS.Name = "MetroSetLabel_BLUR_FLAT_SHADOWS"
        Me.MetroSetLabel_BLUR_FLAT_SHADOWS.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_BLUR_FLAT_SHADOWS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_BLUR_FLAT_SHADOWS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_BLUR_FLAT_SHADOWS.TabIndex = 4749
        Me.MetroSetLabel_BLUR_FLAT_SHADOWS.Text = "Blur Flat Terrain Shadows"
        Me.MetroSetLabel_BLUR_FLAT_SHADOWS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_BLUR_FLAT_SHADOWS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_BLUR_FLAT_SHADOWS.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_COCKPITGI
        '
        Me.MetroSetSwitch_USER_COCKPITGI.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_COCKPITGI.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_COCKPITGI.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_COCKPITGI.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_COCKPITGI.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_COCKPITGI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_COCKPITGI.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_COCKPITGI.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_COCKPITGI.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_COCKPITGI.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_COCKPITGI.Location = New System.Drawing.Point(230, 71)
        Me.MetroSetSwitch_USER_COCKPITGI.Name = "MetroSetSwitch_USER_COCKPITGI"
        Me.MetroSetSwitch_USER_COCKPITGI.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_COCKPITGI.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_COCKPITGI.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_COCKPITGI.Switched = False
        Me.MetroSetSwitch_USER_COCKPITGI.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_COCKPITGI.TabIndex = 4752
        Me.MetroSetSwitch_USER_COCKPITGI.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_COCKPITGI.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_COCKPITGI, "Enables Cockpit Global Illumination (Small FPS Hit)(Increases Render Load)")
        Me.MetroSetSwitch_USER_COCKPITGI.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_COCKPITGI
        '
        Me.MetroSetLabel_PRESETEDITOR_COCKPITGI.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_COCKPITGI.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_COCKPITGI.Location = New System.Drawing.Point(6, 72)
        Me.MetroSetLabel_PRESETEDITOR_COCKPITGI.Name = "MetroSetLabel_PRESETEDITOR_COCKPITGI"
        Me.MetroSetLabel_PRESETEDITOR_COCKPITGI.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_COCKPITGI.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_COCKPITGI.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_COCKPITGI.TabIndex = 4748
        Me.MetroSetLabel_PRESETEDITOR_COCKPITGI.Text = "Cockpit Global Illumination"
        Me.MetroSetLabel_PRESETEDITOR_COCKPITGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_COCKPITGI.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_COCKPITGI.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_SECONDSHADOW
        '
        Me.MetroSetSwitch_USER_SECONDSHADOW.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_SECONDSHADOW.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_SECONDSHADOW.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_SECONDSHADOW.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_SECONDSHADOW.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_SECONDSHADOW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_SECONDSHADOW.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_SECONDSHADOW.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_SECONDSHADOW.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_SECONDSHADOW.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_SECONDSHADOW.Location = New System.Drawing.Point(230, 96)
        Me.MetroSetSwitch_USER_SECONDSHADOW.Name = "MetroSetSwitch_USER_SECONDSHADOW"
        Me.MetroSetSwitch_USER_SECONDSHADOW.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_SECONDSHADOW.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_SECONDSHADOW.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_SECONDSHADOW.Switched = False
        Me.MetroSetSwitch_USER_SECONDSHADOW.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_SECONDSHADOW.TabIndex = 4754
        Me.MetroSetSwitch_USER_SECONDSHADOW.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_SECONDSHADOW.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_SECONDSHADOW, "Enables Secondary Lighting / Shadows (Med to Large FPS Hit)(Increases Render Load" &
        ")")
        Me.MetroSetSwitch_USER_SECONDSHADOW.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_2NDSHD
        '
        Me.MetroSetLabel_PRESETEDITOR_2NDSHD.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_2NDSHD.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_2NDSHD.Location = New System.Drawing.Point(6, 97)
        Me.MetroSetLabel_PRESETEDITOR_2NDSHD.Name = "MetroSetLabel_PRESETEDITOR_2NDSHD"
        Me.MetroSetLabel_PRESETEDITOR_2NDSHD.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_2NDSHD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_2NDSHD.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_2NDSHD.TabIndex = 4747
        Me.MetroSetLabel_PRESETEDITOR_2NDSHD.Text = "Secondary Light Source Shadows"
        Me.MetroSetLabel_PRESETEDITOR_2NDSHD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_2NDSHD.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_2NDSHD.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_RAINDROPS
        '
        Me.MetroSetSwitch_USER_RAINDROPS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_RAINDROPS.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_RAINDROPS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_RAINDROPS.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_RAINDROPS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_RAINDROPS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_RAINDROPS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_RAINDROPS.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_RAINDROPS.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_RAINDROPS.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_RAINDROPS.Location = New System.Drawing.Point(230, 242)
        Me.MetroSetSwitch_USER_RAINDROPS.Name = "MetroSetSwitch_USER_RAINDROPS"
        Me.MetroSetSwitch_USER_RAINDROPS.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_RAINDROPS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_RAINDROPS.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_RAINDROPS.Switched = False
        Me.MetroSetSwitch_USER_RAINDROPS.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_RAINDROPS.TabIndex = 4753
        Me.MetroSetSwitch_USER_RAINDROPS.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_RAINDROPS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_RAINDROPS, "Enables Raindrops on Canopy(Avg FPS Hit)(Increases Shader Load)")
        Me.MetroSetSwitch_USER_RAINDROPS.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_RAINDROPS
        '
        Me.MetroSetLabel_PRESETEDITOR_RAINDROPS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_RAINDROPS.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_RAINDROPS.Location = New System.Drawing.Point(6, 243)
        Me.MetroSetLabel_PRESETEDITOR_RAINDROPS.Name = "MetroSetLabel_PRESETEDITOR_RAINDROPS"
        Me.MetroSetLabel_PRESETEDITOR_RAINDROPS.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_RAINDROPS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_RAINDROPS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_RAINDROPS.TabIndex = 4746
        Me.MetroSetLabel_PRESETEDITOR_RAINDROPS.Text = "Cockpit Raindrops on Canopy"
        Me.MetroSetLabel_PRESETEDITOR_RAINDROPS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_RAINDROPS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_RAINDROPS.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_SSLR
        '
        Me.MetroSetSwitch_USER_SSLR.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_SSLR.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_SSLR.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_SSLR.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_SSLR.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_SSLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_SSLR.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_SSLR.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_SSLR.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_SSLR.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_SSLR.Location = New System.Drawing.Point(230, 194)
        Me.MetroSetSwitch_USER_SSLR.Name = "MetroSetSwitch_USER_SSLR"
        Me.MetroSetSwitch_USER_SSLR.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_SSLR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_SSLR.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_SSLR.Switched = False
        Me.MetroSetSwitch_USER_SSLR.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_SSLR.TabIndex = 4751
        Me.MetroSetSwitch_USER_SSLR.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_SSLR.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_SSLR, "Enables Screen Space Local Reflections (Avg FPS Hit)(Increases Render Load)")
        Me.MetroSetSwitch_USER_SSLR.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_SSLR
        '
        Me.MetroSetLabel_PRESETEDITOR_SSLR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_SSLR.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_SSLR.Location = New System.Drawing.Point(6, 195)
        Me.MetroSetLabel_PRESETEDITOR_SSLR.Name = "MetroSetLabel_PRESETEDITOR_SSLR"
        Me.MetroSetLabel_PRESETEDITOR_SSLR.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_SSLR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_SSLR.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_SSLR.TabIndex = 4745
        Me.MetroSetLabel_PRESETEDITOR_SSLR.Text = "Screen Space Local Reflections"
        Me.MetroSetLabel_PRESETEDITOR_SSLR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_SSLR.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_SSLR.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_SSAO
        '
        Me.MetroSetSwitch_USER_SSAO.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_SSAO.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_SSAO.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_SSAO.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_SSAO.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_SSAO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_SSAO.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_SSAO.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_SSAO.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_SSAO.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_SSAO.Location = New System.Drawing.Point(230, 169)
        Me.MetroSetSwitch_USER_SSAO.Name = "MetroSetSwitch_USER_SSAO"
        Me.MetroSetSwitch_USER_SSAO.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_SSAO.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_SSAO.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_SSAO.Switched = False
        Me.MetroSetSwitch_USER_SSAO.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_SSAO.TabIndex = 4750
        Me.MetroSetSwitch_USER_SSAO.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_SSAO.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_SSAO, "Enables Screen Space Ambient Occlusion (Avg FPS Hit)(Increased Render Load)")
        Me.MetroSetSwitch_USER_SSAO.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_SSAO
        '
        Me.MetroSetLabel_PRESETEDITOR_SSAO.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_SSAO.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_SSAO.Location = New System.Drawing.Point(6, 170)
        Me.MetroSetLabel_PRESETEDITOR_SSAO.Name = "MetroSetLabel_PRESETEDITOR_SSAO"
        Me.MetroSetLabel_PRESETEDITOR_SSAO.Size = New System.Drawing.Size(282, 20)
        Me.MetroSetLabel_PRESETEDITOR_SSAO.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_SSAO.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_SSAO.TabIndex = 4744
        Me.MetroSetLabel_PRESETEDITOR_SSAO.Text = "Screen Space Ambient Occlusion"
        Me.MetroSetLabel_PRESETEDITOR_SSAO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_SSAO.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_SSAO.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_OPTIONS_TERRAIN
        '
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_USER_BIRDS_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetTrackBar_USER_BIRDS)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_TERRAIN_DENSITY)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_TERRAIN_QUALITY)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_TERRAIN_RENDERING)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_USER_CHIMSMK_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_USER_CLUTTER_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_USER_FRRSTDIST_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetTrackBar_USER_SMOKE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetTrackBar_USER_GRASS)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetTrackBar_USER_FORREST_VIS)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_USER_FRRSTQUAL_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_USER_SCNRYQUAL_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetTrackBar_USER_SCENERY_QUALITY)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetTrackBar_USER_FORREST_DETAILS)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_USER_PRELOAD_VALUE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetTrackBar_USER_PRELOAD)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_USER_TRNLOD)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetTrackBar_USER_TRN_LOD_MULTI)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetComboBox_USER_WATER)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetComboBox_USER_ATMOS)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetComboBox_USER_CIVTRF)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetComboBox_USER_VISRNG)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetComboBox_USER_TRNTEX)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Name = "TAB_CONTROL_OPTIONS_TERRAIN"
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Size = New System.Drawing.Size(807, 553)
        Me.TAB_CONTROL_OPTIONS_TERRAIN.TabIndex = 2
        Me.TAB_CONTROL_OPTIONS_TERRAIN.Text = "Terrain / Scenery"
        '
        'MetroSetLabel_USER_BIRDS_VALUE
        '
        Me.MetroSetLabel_USER_BIRDS_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_BIRDS_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_USER_BIRDS_VALUE.Location = New System.Drawing.Point(496, 400)
        Me.MetroSetLabel_USER_BIRDS_VALUE.Name = "MetroSetLabel_USER_BIRDS_VALUE"
        Me.MetroSetLabel_USER_BIRDS_VALUE.Size = New System.Drawing.Size(165, 20)
        Me.MetroSetLabel_USER_BIRDS_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_BIRDS_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_BIRDS_VALUE.TabIndex = 5091
        Me.MetroSetLabel_USER_BIRDS_VALUE.Text = "Value"
        Me.MetroSetLabel_USER_BIRDS_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_USER_BIRDS_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_BIRDS_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_USER_BIRDS
        '
        Me.MetroSetTrackBar_USER_BIRDS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_BIRDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_USER_BIRDS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_USER_BIRDS.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_USER_BIRDS.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_USER_BIRDS.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_BIRDS.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_USER_BIRDS.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_USER_BIRDS.IsDerivedStyle = True
        Me.MetroSetTrackBar_USER_BIRDS.Location = New System.Drawing.Point(203, 402)
        Me.MetroSetTrackBar_USER_BIRDS.Maximum = 100
        Me.MetroSetTrackBar_USER_BIRDS.Minimum = 0
        Me.MetroSetTrackBar_USER_BIRDS.Name = "MetroSetTrackBar_USER_BIRDS"
        Me.MetroSetTrackBar_USER_BIRDS.Size = New System.Drawing.Size(287, 16)
        Me.MetroSetTrackBar_USER_BIRDS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_USER_BIRDS.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_USER_BIRDS.TabIndex = 5092
        Me.MetroSetTrackBar_USER_BIRDS.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_USER_BIRDS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_USER_BIRDS, resources.GetString("MetroSetTrackBar_USER_BIRDS.ToolTip"))
        Me.MetroSetTrackBar_USER_BIRDS.Value = 1
        Me.MetroSetTrackBar_USER_BIRDS.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION.Location = New System.Drawing.Point(6, 400)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION.TabIndex = 5090
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION.Text = "Surface Air Layer Bird Density"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_BIRDPOPULATION.ThemeName = "MetroLight"
        '
        'MetroSetLabel_TERRAIN_DENSITY
        '
        Me.MetroSetLabel_TERRAIN_DENSITY.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_TERRAIN_DENSITY.IsDerivedStyle = True
        Me.MetroSetLabel_TERRAIN_DENSITY.Location = New System.Drawing.Point(0, 304)
        Me.MetroSetLabel_TERRAIN_DENSITY.Name = "MetroSetLabel_TERRAIN_DENSITY"
        Me.MetroSetLabel_TERRAIN_DENSITY.Size = New System.Drawing.Size(324, 18)
        Me.MetroSetLabel_TERRAIN_DENSITY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_TERRAIN_DENSITY.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_TERRAIN_DENSITY.TabIndex = 5089
        Me.MetroSetLabel_TERRAIN_DENSITY.Text = "Terrain and Objects Rendering Density"
        Me.MetroSetLabel_TERRAIN_DENSITY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_TERRAIN_DENSITY.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_TERRAIN_DENSITY.ThemeName = "MetroLight"
        '
        'MetroSetLabel_TERRAIN_QUALITY
        '
        Me.MetroSetLabel_TERRAIN_QUALITY.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_TERRAIN_QUALITY.IsDerivedStyle = True
        Me.MetroSetLabel_TERRAIN_QUALITY.Location = New System.Drawing.Point(0, 0)
        Me.MetroSetLabel_TERRAIN_QUALITY.Name = "MetroSetLabel_TERRAIN_QUALITY"
    End Sub

End Class
