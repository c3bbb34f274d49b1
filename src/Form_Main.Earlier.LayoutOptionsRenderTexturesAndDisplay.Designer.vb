Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart45()
        Me.MetroSetLabel_PRESETEDITOR_SSAA.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_SSAA.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_SSAA.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_SSAA.TabIndex = 4754
        Me.MetroSetLabel_PRESETEDITOR_SSAA.Text = "Super-Sample AA Mode"
        Me.MetroSetLabel_PRESETEDITOR_SSAA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_SSAA.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_SSAA.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESETEDITOR_AF
        '
        Me.MetroSetLabel_PRESETEDITOR_AF.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_AF.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_AF.Location = New System.Drawing.Point(6, 449)
        Me.MetroSetLabel_PRESETEDITOR_AF.Name = "MetroSetLabel_PRESETEDITOR_AF"
        Me.MetroSetLabel_PRESETEDITOR_AF.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_AF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_AF.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_AF.TabIndex = 4755
        Me.MetroSetLabel_PRESETEDITOR_AF.Text = "Anisotrophic Filtering Mode"
        Me.MetroSetLabel_PRESETEDITOR_AF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_AF.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_AF.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_USER_GUI
        '
        Me.MetroSetTrackBar_USER_GUI.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_GUI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_USER_GUI.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_USER_GUI.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_USER_GUI.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_USER_GUI.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_GUI.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_USER_GUI.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_USER_GUI.IsDerivedStyle = True
        Me.MetroSetTrackBar_USER_GUI.Location = New System.Drawing.Point(190, 272)
        Me.MetroSetTrackBar_USER_GUI.Maximum = 5
        Me.MetroSetTrackBar_USER_GUI.Minimum = 1
        Me.MetroSetTrackBar_USER_GUI.Name = "MetroSetTrackBar_USER_GUI"
        Me.MetroSetTrackBar_USER_GUI.Size = New System.Drawing.Size(166, 16)
        Me.MetroSetTrackBar_USER_GUI.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_USER_GUI.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_USER_GUI.TabIndex = 4752
        Me.MetroSetTrackBar_USER_GUI.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_USER_GUI.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_USER_GUI, "Scales GUI")
        Me.MetroSetTrackBar_USER_GUI.Value = 1
        Me.MetroSetTrackBar_USER_GUI.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_SCALEGUI
        '
        Me.MetroSetLabel_PRESETEDITOR_SCALEGUI.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_SCALEGUI.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_SCALEGUI.Location = New System.Drawing.Point(6, 270)
        Me.MetroSetLabel_PRESETEDITOR_SCALEGUI.Name = "MetroSetLabel_PRESETEDITOR_SCALEGUI"
        Me.MetroSetLabel_PRESETEDITOR_SCALEGUI.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_SCALEGUI.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_SCALEGUI.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_SCALEGUI.TabIndex = 4748
        Me.MetroSetLabel_PRESETEDITOR_SCALEGUI.Text = "Scale Menu / GUI"
        Me.MetroSetLabel_PRESETEDITOR_SCALEGUI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_SCALEGUI.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_SCALEGUI.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_USER_EXTFOV
        '
        Me.MetroSetTrackBar_USER_EXTFOV.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_EXTFOV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_USER_EXTFOV.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_USER_EXTFOV.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_USER_EXTFOV.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_USER_EXTFOV.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_EXTFOV.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_USER_EXTFOV.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_USER_EXTFOV.IsDerivedStyle = True
        Me.MetroSetTrackBar_USER_EXTFOV.Location = New System.Drawing.Point(190, 248)
        Me.MetroSetTrackBar_USER_EXTFOV.Maximum = 140
        Me.MetroSetTrackBar_USER_EXTFOV.Minimum = 30
        Me.MetroSetTrackBar_USER_EXTFOV.Name = "MetroSetTrackBar_USER_EXTFOV"
        Me.MetroSetTrackBar_USER_EXTFOV.Size = New System.Drawing.Size(166, 16)
        Me.MetroSetTrackBar_USER_EXTFOV.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_USER_EXTFOV.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_USER_EXTFOV.TabIndex = 4751
        Me.MetroSetTrackBar_USER_EXTFOV.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_USER_EXTFOV.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_USER_EXTFOV, "Sets External camera FoV")
        Me.MetroSetTrackBar_USER_EXTFOV.Value = 30
        Me.MetroSetTrackBar_USER_EXTFOV.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetTrackBar_USER_GAMMA
        '
        Me.MetroSetTrackBar_USER_GAMMA.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_GAMMA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_USER_GAMMA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_USER_GAMMA.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_USER_GAMMA.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_USER_GAMMA.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_GAMMA.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_USER_GAMMA.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_USER_GAMMA.IsDerivedStyle = True
        Me.MetroSetTrackBar_USER_GAMMA.Location = New System.Drawing.Point(190, 223)
        Me.MetroSetTrackBar_USER_GAMMA.Maximum = 35
        Me.MetroSetTrackBar_USER_GAMMA.Minimum = 10
        Me.MetroSetTrackBar_USER_GAMMA.Name = "MetroSetTrackBar_USER_GAMMA"
        Me.MetroSetTrackBar_USER_GAMMA.Size = New System.Drawing.Size(166, 16)
        Me.MetroSetTrackBar_USER_GAMMA.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_USER_GAMMA.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_USER_GAMMA.TabIndex = 4750
        Me.MetroSetTrackBar_USER_GAMMA.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_USER_GAMMA.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_USER_GAMMA, "Sets gamma values")
        Me.MetroSetTrackBar_USER_GAMMA.Value = 10
        Me.MetroSetTrackBar_USER_GAMMA.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_GAMMA
        '
        Me.MetroSetLabel_PRESETEDITOR_GAMMA.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_GAMMA.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_GAMMA.Location = New System.Drawing.Point(6, 221)
        Me.MetroSetLabel_PRESETEDITOR_GAMMA.Name = "MetroSetLabel_PRESETEDITOR_GAMMA"
        Me.MetroSetLabel_PRESETEDITOR_GAMMA.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_GAMMA.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_GAMMA.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_GAMMA.TabIndex = 4745
        Me.MetroSetLabel_PRESETEDITOR_GAMMA.Text = "Render Window Gamma"
        Me.MetroSetLabel_PRESETEDITOR_GAMMA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_GAMMA.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_GAMMA.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESETEDITOR_EXTFOV
        '
        Me.MetroSetLabel_PRESETEDITOR_EXTFOV.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_EXTFOV.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_EXTFOV.Location = New System.Drawing.Point(6, 246)
        Me.MetroSetLabel_PRESETEDITOR_EXTFOV.Name = "MetroSetLabel_PRESETEDITOR_EXTFOV"
        Me.MetroSetLabel_PRESETEDITOR_EXTFOV.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_EXTFOV.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_EXTFOV.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_EXTFOV.TabIndex = 4747
        Me.MetroSetLabel_PRESETEDITOR_EXTFOV.Text = "External Field of View"
        Me.MetroSetLabel_PRESETEDITOR_EXTFOV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_EXTFOV.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_EXTFOV.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_GUI
        '
        Me.MetroSetLabel_USER_GUI.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_GUI.IsDerivedStyle = True
        Me.MetroSetLabel_USER_GUI.Location = New System.Drawing.Point(362, 268)
        Me.MetroSetLabel_USER_GUI.Name = "MetroSetLabel_USER_GUI"
        Me.MetroSetLabel_USER_GUI.Size = New System.Drawing.Size(147, 20)
        Me.MetroSetLabel_USER_GUI.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_GUI.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_GUI.TabIndex = 4749
        Me.MetroSetLabel_USER_GUI.Text = "Value"
        Me.MetroSetLabel_USER_GUI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_USER_GUI.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_GUI.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_EXTFOV_VALUE
        '
        Me.MetroSetLabel_USER_EXTFOV_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_EXTFOV_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_USER_EXTFOV_VALUE.Location = New System.Drawing.Point(362, 244)
        Me.MetroSetLabel_USER_EXTFOV_VALUE.Name = "MetroSetLabel_USER_EXTFOV_VALUE"
        Me.MetroSetLabel_USER_EXTFOV_VALUE.Size = New System.Drawing.Size(147, 20)
        Me.MetroSetLabel_USER_EXTFOV_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_EXTFOV_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_EXTFOV_VALUE.TabIndex = 4746
        Me.MetroSetLabel_USER_EXTFOV_VALUE.Text = "Value"
        Me.MetroSetLabel_USER_EXTFOV_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_USER_EXTFOV_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_EXTFOV_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_GAMMA_VALUE
        '
        Me.MetroSetLabel_USER_GAMMA_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_GAMMA_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_USER_GAMMA_VALUE.Location = New System.Drawing.Point(362, 219)
        Me.MetroSetLabel_USER_GAMMA_VALUE.Name = "MetroSetLabel_USER_GAMMA_VALUE"
        Me.MetroSetLabel_USER_GAMMA_VALUE.Size = New System.Drawing.Size(147, 20)
        Me.MetroSetLabel_USER_GAMMA_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_GAMMA_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_GAMMA_VALUE.TabIndex = 4744
        Me.MetroSetLabel_USER_GAMMA_VALUE.Text = "Value"
        Me.MetroSetLabel_USER_GAMMA_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_USER_GAMMA_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_GAMMA_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_SCRFORMAT
        '
        Me.MetroSetComboBox_USER_SCRFORMAT.AllowDrop = True
        Me.MetroSetComboBox_USER_SCRFORMAT.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_SCRFORMAT.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_SCRFORMAT.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_SCRFORMAT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_SCRFORMAT.CausesValidation = False
        Me.MetroSetComboBox_USER_SCRFORMAT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_SCRFORMAT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_SCRFORMAT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_SCRFORMAT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_SCRFORMAT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_SCRFORMAT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_SCRFORMAT.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_SCRFORMAT.FormattingEnabled = True
        Me.MetroSetComboBox_USER_SCRFORMAT.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_SCRFORMAT.ItemHeight = 16
        Me.MetroSetComboBox_USER_SCRFORMAT.Items.AddRange(New Object() {"JPEG", "BITMAP", "PNG"})
        Me.MetroSetComboBox_USER_SCRFORMAT.Location = New System.Drawing.Point(190, 320)
        Me.MetroSetComboBox_USER_SCRFORMAT.Name = "MetroSetComboBox_USER_SCRFORMAT"
        Me.MetroSetComboBox_USER_SCRFORMAT.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_SCRFORMAT.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_SCRFORMAT.Size = New System.Drawing.Size(110, 22)
        Me.MetroSetComboBox_USER_SCRFORMAT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_SCRFORMAT.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_SCRFORMAT.TabIndex = 4743
        Me.MetroSetComboBox_USER_SCRFORMAT.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_SCRFORMAT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_SCRFORMAT, "Sets your screenshot format")
        '
        'MetroSetLabel_PRESETEDITOR_SCRSHOT
        '
        Me.MetroSetLabel_PRESETEDITOR_SCRSHOT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_SCRSHOT.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_SCRSHOT.Location = New System.Drawing.Point(6, 321)
        Me.MetroSetLabel_PRESETEDITOR_SCRSHOT.Name = "MetroSetLabel_PRESETEDITOR_SCRSHOT"
        Me.MetroSetLabel_PRESETEDITOR_SCRSHOT.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_SCRSHOT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_SCRSHOT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_SCRSHOT.TabIndex = 4741
        Me.MetroSetLabel_PRESETEDITOR_SCRSHOT.Text = "Screenshot Image Format"
        Me.MetroSetLabel_PRESETEDITOR_SCRSHOT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_SCRSHOT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_SCRSHOT.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_TEXQ
        '
        Me.MetroSetComboBox_USER_TEXQ.AllowDrop = True
        Me.MetroSetComboBox_USER_TEXQ.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_TEXQ.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_TEXQ.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_TEXQ.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_TEXQ.CausesValidation = False
        Me.MetroSetComboBox_USER_TEXQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_TEXQ.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_TEXQ.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_TEXQ.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_TEXQ.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_TEXQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_TEXQ.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_TEXQ.FormattingEnabled = True
        Me.MetroSetComboBox_USER_TEXQ.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_TEXQ.ItemHeight = 16
        Me.MetroSetComboBox_USER_TEXQ.Items.AddRange(New Object() {"LOW", "MEDIUM", "HIGH"})
        Me.MetroSetComboBox_USER_TEXQ.Location = New System.Drawing.Point(190, 373)
        Me.MetroSetComboBox_USER_TEXQ.Name = "MetroSetComboBox_USER_TEXQ"
        Me.MetroSetComboBox_USER_TEXQ.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_TEXQ.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_TEXQ.Size = New System.Drawing.Size(110, 22)
        Me.MetroSetComboBox_USER_TEXQ.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_TEXQ.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_TEXQ.TabIndex = 4742
        Me.MetroSetComboBox_USER_TEXQ.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_TEXQ.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_TEXQ, "Sets object Textures Quality (Small FPS Hit)(Increases GPU Memory Usage)")
        '
        'MetroSetLabel_PRESETEDITOR_TEXTURES
        '
        Me.MetroSetLabel_PRESETEDITOR_TEXTURES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TEXTURES.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TEXTURES.Location = New System.Drawing.Point(6, 374)
        Me.MetroSetLabel_PRESETEDITOR_TEXTURES.Name = "MetroSetLabel_PRESETEDITOR_TEXTURES"
        Me.MetroSetLabel_PRESETEDITOR_TEXTURES.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_TEXTURES.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TEXTURES.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TEXTURES.TabIndex = 4740
        Me.MetroSetLabel_PRESETEDITOR_TEXTURES.Text = "Object Textures Quality"
        Me.MetroSetLabel_PRESETEDITOR_TEXTURES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TEXTURES.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TEXTURES.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_REFLECTIONS
        '
        Me.MetroSetSwitch_USER_REFLECTIONS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_REFLECTIONS.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_REFLECTIONS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_REFLECTIONS.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_REFLECTIONS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_REFLECTIONS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_REFLECTIONS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_REFLECTIONS.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_REFLECTIONS.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_REFLECTIONS.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_REFLECTIONS.Location = New System.Drawing.Point(190, 146)
        Me.MetroSetSwitch_USER_REFLECTIONS.Name = "MetroSetSwitch_USER_REFLECTIONS"
        Me.MetroSetSwitch_USER_REFLECTIONS.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_REFLECTIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_REFLECTIONS.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_REFLECTIONS.Switched = False
        Me.MetroSetSwitch_USER_REFLECTIONS.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_REFLECTIONS.TabIndex = 4737
        Me.MetroSetSwitch_USER_REFLECTIONS.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_REFLECTIONS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_REFLECTIONS, "Enables Reflections (Avg FPS Hit)(Increases Render Load)")
        Me.MetroSetSwitch_USER_REFLECTIONS.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_REFLECTIONS
        '
        Me.MetroSetLabel_PRESETEDITOR_REFLECTIONS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_REFLECTIONS.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_REFLECTIONS.Location = New System.Drawing.Point(6, 147)
        Me.MetroSetLabel_PRESETEDITOR_REFLECTIONS.Name = "MetroSetLabel_PRESETEDITOR_REFLECTIONS"
        Me.MetroSetLabel_PRESETEDITOR_REFLECTIONS.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_REFLECTIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_REFLECTIONS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_REFLECTIONS.TabIndex = 4735
        Me.MetroSetLabel_PRESETEDITOR_REFLECTIONS.Text = "Render Texture Reflections"
        Me.MetroSetLabel_PRESETEDITOR_REFLECTIONS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_REFLECTIONS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_REFLECTIONS.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_MIRRORS
        '
        Me.MetroSetSwitch_USER_MIRRORS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_MIRRORS.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_MIRRORS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_MIRRORS.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_MIRRORS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_MIRRORS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_MIRRORS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_MIRRORS.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_MIRRORS.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_MIRRORS.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_MIRRORS.Location = New System.Drawing.Point(190, 121)
        Me.MetroSetSwitch_USER_MIRRORS.Name = "MetroSetSwitch_USER_MIRRORS"
        Me.MetroSetSwitch_USER_MIRRORS.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_MIRRORS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_MIRRORS.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_MIRRORS.Switched = False
        Me.MetroSetSwitch_USER_MIRRORS.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_MIRRORS.TabIndex = 4736
        Me.MetroSetSwitch_USER_MIRRORS.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_MIRRORS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_MIRRORS, "Enables Mirrors (Avg FPS Hit)(Increases Render Load)")
        Me.MetroSetSwitch_USER_MIRRORS.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_MIRRORS
        '
        Me.MetroSetLabel_PRESETEDITOR_MIRRORS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_MIRRORS.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_MIRRORS.Location = New System.Drawing.Point(6, 122)
        Me.MetroSetLabel_PRESETEDITOR_MIRRORS.Name = "MetroSetLabel_PRESETEDITOR_MIRRORS"
        Me.MetroSetLabel_PRESETEDITOR_MIRRORS.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_MIRRORS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_MIRRORS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_MIRRORS.TabIndex = 4734
        Me.MetroSetLabel_PRESETEDITOR_MIRRORS.Text = "Render Viewport Mirrors"
        Me.MetroSetLabel_PRESETEDITOR_MIRRORS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_MIRRORS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_MIRRORS.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_USER_FULLSCR
        '
        Me.MetroSetSwitch_USER_FULLSCR.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_FULLSCR.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_FULLSCR.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_FULLSCR.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_FULLSCR.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_FULLSCR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_FULLSCR.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_FULLSCR.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_FULLSCR.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_FULLSCR.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_FULLSCR.Location = New System.Drawing.Point(190, 196)
        Me.MetroSetSwitch_USER_FULLSCR.Name = "MetroSetSwitch_USER_FULLSCR"
        Me.MetroSetSwitch_USER_FULLSCR.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_FULLSCR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_FULLSCR.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_FULLSCR.Switched = False
        Me.MetroSetSwitch_USER_FULLSCR.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_FULLSCR.TabIndex = 4739
        Me.MetroSetSwitch_USER_FULLSCR.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_FULLSCR.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_FULLSCR, "Enables Full Screen Window")
        Me.MetroSetSwitch_USER_FULLSCR.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetSwitch_USER_VSYNC
        '
        Me.MetroSetSwitch_USER_VSYNC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_USER_VSYNC.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_USER_VSYNC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_USER_VSYNC.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VSYNC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_USER_VSYNC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_USER_VSYNC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VSYNC.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_USER_VSYNC.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_USER_VSYNC.IsDerivedStyle = True
        Me.MetroSetSwitch_USER_VSYNC.Location = New System.Drawing.Point(190, 171)
        Me.MetroSetSwitch_USER_VSYNC.Name = "MetroSetSwitch_USER_VSYNC"
        Me.MetroSetSwitch_USER_VSYNC.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_USER_VSYNC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_USER_VSYNC.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_USER_VSYNC.Switched = False
        Me.MetroSetSwitch_USER_VSYNC.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_USER_VSYNC.TabIndex = 4738
        Me.MetroSetSwitch_USER_VSYNC.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_USER_VSYNC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_USER_VSYNC, "Enables V-Sync")
        Me.MetroSetSwitch_USER_VSYNC.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_VSYNC
        '
        Me.MetroSetLabel_PRESETEDITOR_VSYNC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_VSYNC.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_VSYNC.Location = New System.Drawing.Point(6, 172)
        Me.MetroSetLabel_PRESETEDITOR_VSYNC.Name = "MetroSetLabel_PRESETEDITOR_VSYNC"
        Me.MetroSetLabel_PRESETEDITOR_VSYNC.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_VSYNC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_VSYNC.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_VSYNC.TabIndex = 4732
        Me.MetroSetLabel_PRESETEDITOR_VSYNC.Text = "Force Display V-Sync"
        Me.MetroSetLabel_PRESETEDITOR_VSYNC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_VSYNC.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_VSYNC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESETEDITOR_FULLSCR
        '
        Me.MetroSetLabel_PRESETEDITOR_FULLSCR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_FULLSCR.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_FULLSCR.Location = New System.Drawing.Point(6, 197)
        Me.MetroSetLabel_PRESETEDITOR_FULLSCR.Name = "MetroSetLabel_PRESETEDITOR_FULLSCR"
        Me.MetroSetLabel_PRESETEDITOR_FULLSCR.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_FULLSCR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_FULLSCR.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_FULLSCR.TabIndex = 4733
        Me.MetroSetLabel_PRESETEDITOR_FULLSCR.Text = "Force Display Full Screen"
        Me.MetroSetLabel_PRESETEDITOR_FULLSCR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_FULLSCR.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_FULLSCR.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_AVIONICS_RES
        '
        Me.MetroSetComboBox_USER_AVIONICS_RES.AllowDrop = True
        Me.MetroSetComboBox_USER_AVIONICS_RES.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_AVIONICS_RES.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_AVIONICS_RES.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_AVIONICS_RES.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_AVIONICS_RES.CausesValidation = False
        Me.MetroSetComboBox_USER_AVIONICS_RES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_AVIONICS_RES.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_AVIONICS_RES.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_AVIONICS_RES.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_AVIONICS_RES.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_AVIONICS_RES.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_AVIONICS_RES.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_AVIONICS_RES.FormattingEnabled = True
        Me.MetroSetComboBox_USER_AVIONICS_RES.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_AVIONICS_RES.ItemHeight = 16
        Me.MetroSetComboBox_USER_AVIONICS_RES.Items.AddRange(New Object() {"256x256", "512x512", "512x512 Every Frame", "1024x1024", "1024x1024 Every Frame"})
        Me.MetroSetComboBox_USER_AVIONICS_RES.Location = New System.Drawing.Point(190, 96)
        Me.MetroSetComboBox_USER_AVIONICS_RES.Name = "MetroSetComboBox_USER_AVIONICS_RES"
        Me.MetroSetComboBox_USER_AVIONICS_RES.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_AVIONICS_RES.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_AVIONICS_RES.Size = New System.Drawing.Size(227, 22)
        Me.MetroSetComboBox_USER_AVIONICS_RES.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_AVIONICS_RES.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_AVIONICS_RES.TabIndex = 4731
        Me.MetroSetComboBox_USER_AVIONICS_RES.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_AVIONICS_RES.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_AVIONICS_RES, "Sets your MFD/Avionics Rendering resolution (Avg FPS hit)(Increases Render Load)" &
        "")
        '
        'MetroSetLabel_PRESETEDITOR_MFDRES
        '
        Me.MetroSetLabel_PRESETEDITOR_MFDRES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_MFDRES.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_MFDRES.Location = New System.Drawing.Point(6, 97)
        Me.MetroSetLabel_PRESETEDITOR_MFDRES.Name = "MetroSetLabel_PRESETEDITOR_MFDRES"
        Me.MetroSetLabel_PRESETEDITOR_MFDRES.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_MFDRES.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_MFDRES.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_MFDRES.TabIndex = 4729
        Me.MetroSetLabel_PRESETEDITOR_MFDRES.Text = "Avionics Render Resolution"
        Me.MetroSetLabel_PRESETEDITOR_MFDRES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_MFDRES.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_MFDRES.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_MONITOR
        '
        Me.MetroSetComboBox_USER_MONITOR.AllowDrop = True
        Me.MetroSetComboBox_USER_MONITOR.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_MONITOR.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_MONITOR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_MONITOR.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_MONITOR.CausesValidation = False
        Me.MetroSetComboBox_USER_MONITOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_MONITOR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_MONITOR.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_MONITOR.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_MONITOR.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_MONITOR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_MONITOR.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_MONITOR.FormattingEnabled = True
        Me.MetroSetComboBox_USER_MONITOR.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_MONITOR.ItemHeight = 16
        Me.MetroSetComboBox_USER_MONITOR.Location = New System.Drawing.Point(190, 71)
        Me.MetroSetComboBox_USER_MONITOR.Name = "MetroSetComboBox_USER_MONITOR"
        Me.MetroSetComboBox_USER_MONITOR.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_MONITOR.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_MONITOR.Size = New System.Drawing.Size(227, 22)
        Me.MetroSetComboBox_USER_MONITOR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_MONITOR.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_MONITOR.TabIndex = 4730
        Me.MetroSetComboBox_USER_MONITOR.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_MONITOR.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_MONITOR, "Sets your monitor profile")
        '
        'MetroSetLabel_PRESETEDITOR_MONITORPROFILE
        '
        Me.MetroSetLabel_PRESETEDITOR_MONITORPROFILE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_MONITORPROFILE.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_MONITORPROFILE.Location = New System.Drawing.Point(6, 72)
        Me.MetroSetLabel_PRESETEDITOR_MONITORPROFILE.Name = "MetroSetLabel_PRESETEDITOR_MONITORPROFILE"
        Me.MetroSetLabel_PRESETEDITOR_MONITORPROFILE.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_MONITORPROFILE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_MONITORPROFILE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_MONITORPROFILE.TabIndex = 4728
        Me.MetroSetLabel_PRESETEDITOR_MONITORPROFILE.Text = "Monitor Render Profile"
        Me.MetroSetLabel_PRESETEDITOR_MONITORPROFILE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_MONITORPROFILE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_MONITORPROFILE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESETEDITOR_HEIGHT
        '
        Me.MetroSetLabel_PRESETEDITOR_HEIGHT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_HEIGHT.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_HEIGHT.Location = New System.Drawing.Point(6, 47)
        Me.MetroSetLabel_PRESETEDITOR_HEIGHT.Name = "MetroSetLabel_PRESETEDITOR_HEIGHT"
        Me.MetroSetLabel_PRESETEDITOR_HEIGHT.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_HEIGHT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_HEIGHT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_HEIGHT.TabIndex = 4726
        Me.MetroSetLabel_PRESETEDITOR_HEIGHT.Text = "Render Window Height"
        Me.MetroSetLabel_PRESETEDITOR_HEIGHT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_HEIGHT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_HEIGHT.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESETEDITOR_WIDTH
        '
        Me.MetroSetLabel_PRESETEDITOR_WIDTH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_WIDTH.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_WIDTH.Location = New System.Drawing.Point(6, 22)
        Me.MetroSetLabel_PRESETEDITOR_WIDTH.Name = "MetroSetLabel_PRESETEDITOR_WIDTH"
        Me.MetroSetLabel_PRESETEDITOR_WIDTH.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_PRESETEDITOR_WIDTH.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_WIDTH.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_WIDTH.TabIndex = 4725
        Me.MetroSetLabel_PRESETEDITOR_WIDTH.Text = "Render Window Width"
        Me.MetroSetLabel_PRESETEDITOR_WIDTH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_WIDTH.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_WIDTH.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESETEDITOR_ASPECT
        '
        Me.MetroSetLabel_PRESETEDITOR_ASPECT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_ASPECT.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_ASPECT.Location = New System.Drawing.Point(285, 22)
        Me.MetroSetLabel_PRESETEDITOR_ASPECT.Name = "MetroSetLabel_PRESETEDITOR_ASPECT"
        Me.MetroSetLabel_PRESETEDITOR_ASPECT.Size = New System.Drawing.Size(138, 20)
        Me.MetroSetLabel_PRESETEDITOR_ASPECT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_ASPECT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_ASPECT.TabIndex = 4727
        Me.MetroSetLabel_PRESETEDITOR_ASPECT.Text = "Render Aspect Ratio"
        Me.MetroSetLabel_PRESETEDITOR_ASPECT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_ASPECT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_ASPECT.ThemeName = "MetroLight"
        '
        'MetroSetLabel_UPSCALING_SHARPNESS
        '
        Me.MetroSetLabel_UPSCALING_SHARPNESS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_UPSCALING_SHARPNESS.IsDerivedStyle = True
        Me.MetroSetLabel_UPSCALING_SHARPNESS.Location = New System.Drawing.Point(6, 524)
        Me.MetroSetLabel_UPSCALING_SHARPNESS.Name = "MetroSetLabel_UPSCALING_SHARPNESS"
        Me.MetroSetLabel_UPSCALING_SHARPNESS.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_UPSCALING_SHARPNESS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_UPSCALING_SHARPNESS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_UPSCALING_SHARPNESS.TabIndex = 4760
        Me.MetroSetLabel_UPSCALING_SHARPNESS.Text = "NIS Sharpness:"
        Me.MetroSetLabel_UPSCALING_SHARPNESS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_UPSCALING_SHARPNESS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_UPSCALING_SHARPNESS.ThemeName = "MetroLight"
        Me.MetroSetLabel_UPSCALING_SHARPNESS.Visible = False
        '
        'MetroSetLabel_UPSCALING_SCALE
        '
        Me.MetroSetLabel_UPSCALING_SCALE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_UPSCALING_SCALE.IsDerivedStyle = True
        Me.MetroSetLabel_UPSCALING_SCALE.Location = New System.Drawing.Point(6, 499)
        Me.MetroSetLabel_UPSCALING_SCALE.Name = "MetroSetLabel_UPSCALING_SCALE"
        Me.MetroSetLabel_UPSCALING_SCALE.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_UPSCALING_SCALE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_UPSCALING_SCALE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_UPSCALING_SCALE.TabIndex = 4758
        Me.MetroSetLabel_UPSCALING_SCALE.Text = "NIS Scale:"
        Me.MetroSetLabel_UPSCALING_SCALE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_UPSCALING_SCALE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_UPSCALING_SCALE.ThemeName = "MetroLight"
        Me.MetroSetLabel_UPSCALING_SCALE.Visible = False
        '
        'MetroSetLabel_NEW_AA_MODE
        '
        Me.MetroSetLabel_NEW_AA_MODE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_NEW_AA_MODE.IsDerivedStyle = True
        Me.MetroSetLabel_NEW_AA_MODE.Location = New System.Drawing.Point(6, 399)
        Me.MetroSetLabel_NEW_AA_MODE.Name = "MetroSetLabel_NEW_AA_MODE"
        Me.MetroSetLabel_NEW_AA_MODE.Size = New System.Drawing.Size(232, 20)
        Me.MetroSetLabel_NEW_AA_MODE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_NEW_AA_MODE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_NEW_AA_MODE.TabIndex = 4761
        Me.MetroSetLabel_NEW_AA_MODE.Text = "Anti-Aliasing Mode"
        Me.MetroSetLabel_NEW_AA_MODE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_NEW_AA_MODE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_NEW_AA_MODE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRESETEDITOR_MSAA
        '
        Me.MetroSetLabel_PRESETEDITOR_MSAA.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_MSAA.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_MSAA.Location = New System.Drawing.Point(6, 399)
        Me.MetroSetLabel_PRESETEDITOR_MSAA.Name = "MetroSetLabel_PRESETEDITOR_MSAA"
        Me.MetroSetLabel_PRESETEDITOR_MSAA.Size = New System.Drawing.Size(235, 20)
        Me.MetroSetLabel_PRESETEDITOR_MSAA.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_MSAA.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_MSAA.TabIndex = 4753
        Me.MetroSetLabel_PRESETEDITOR_MSAA.Text = "Multi-Sample AA Mode"
        Me.MetroSetLabel_PRESETEDITOR_MSAA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_MSAA.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_MSAA.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_OPTIONS_SHADERS
        '
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_POSTPROCESS)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_SCREENSPACE)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_LIGHTING)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetTrackBar_BLUR_AMOUNT)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_BLUR_AMOUNT)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_BLUR_AMOUNT_VALUE)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetComboBox_MOTION_BLUR)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetComboBox_USER_TRNSHD)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetComboBox_USER_SHADOWS)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_SHADOWS)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_MOTIONBLUR)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetComboBox_USER_DOF)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_DOF)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetComboBox_USER_LENSEFFECT)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_LENSEFFECT)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetComboBox_USER_HEATBLUR)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_HEATBLUR)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetSwitch_BLUR_FLAT_SHADOWS)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_BLUR_FLAT_SHADOWS)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetSwitch_USER_COCKPITGI)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_COCKPITGI)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetSwitch_USER_SECONDSHADOW)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_2NDSHD)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetSwitch_USER_RAINDROPS)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_RAINDROPS)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetSwitch_USER_SSLR)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_SSLR)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetSwitch_USER_SSAO)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_SSAO)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_SHADERS.Name = "TAB_CONTROL_OPTIONS_SHADERS"
        Me.TAB_CONTROL_OPTIONS_SHADERS.Size = New System.Drawing.Size(807, 553)
        Me.TAB_CONTROL_OPTIONS_SHADERS.TabIndex = 1
        Me.TAB_CONTROL_OPTIONS_SHADERS.Text = "Shaders / Lighting"
        '
        'MetroSetLabel_POSTPROCESS
        '
        Me.MetroSetLabel_POSTPROCESS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_POSTPROCESS.IsDerivedStyle = True
        Me.MetroSetLabel_POSTPROCESS.Location = New System.Drawing.Point(0, 221)
        Me.MetroSetLabel_POSTPROCESS.Name = "MetroSetLabel_POSTPROCESS"
        Me.MetroSetLabel_POSTPROCESS.Size = New System.Drawing.Size(239, 18)
        Me.MetroSetLabel_POSTPROCESS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_POSTPROCESS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_POSTPROCESS.TabIndex = 5086
        Me.MetroSetLabel_POSTPROCESS.Text = "Graphics Post Process Effects"
        Me.MetroSetLabel_POSTPROCESS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_POSTPROCESS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_POSTPROCESS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SCREENSPACE
        '
        Me.MetroSetLabel_SCREENSPACE.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_SCREENSPACE.IsDerivedStyle = True
        Me.MetroSetLabel_SCREENSPACE.Location = New System.Drawing.Point(0, 148)
        Me.MetroSetLabel_SCREENSPACE.Name = "MetroSetLabel_SCREENSPACE"
        Me.MetroSetLabel_SCREENSPACE.Size = New System.Drawing.Size(239, 18)
        Me.MetroSetLabel_SCREENSPACE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SCREENSPACE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SCREENSPACE.TabIndex = 5085
        Me.MetroSetLabel_SCREENSPACE.Text = "Graphics Screen Space Shaders"
        Me.MetroSetLabel_SCREENSPACE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SCREENSPACE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SCREENSPACE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_LIGHTING
        '
        Me.MetroSetLabel_LIGHTING.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_LIGHTING.IsDerivedStyle = True
        Me.MetroSetLabel_LIGHTING.Location = New System.Drawing.Point(0, 0)
        Me.MetroSetLabel_LIGHTING.Name = "MetroSetLabel_LIGHTING"
        Me.MetroSetLabel_LIGHTING.Size = New System.Drawing.Size(239, 18)
        Me.MetroSetLabel_LIGHTING.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_LIGHTING.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_LIGHTING.TabIndex = 5084
        Me.MetroSetLabel_LIGHTING.Text = "Graphics Lighting And Shadows"
        Me.MetroSetLabel_LIGHTING.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_LIGHTING.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_LIGHTING.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_BLUR_AMOUNT
        '
        Me.MetroSetTrackBar_BLUR_AMOUNT.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_BLUR_AMOUNT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_BLUR_AMOUNT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_BLUR_AMOUNT.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_BLUR_AMOUNT.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_BLUR_AMOUNT.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
    End Sub

End Class
