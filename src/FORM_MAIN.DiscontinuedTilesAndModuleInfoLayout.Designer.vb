Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart66()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_UNLICENSED_T45C_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.Name = "MODULES_UNLICENSED_T45C_BUTTON_MANUALS"
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.TabIndex = 1212
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.TabStop = False
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_UNLICENSED_T45C_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_UNLICENSED_T45C_BUTTON_SHOP
        '
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_UNLICENSED_T45C_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.Location = New System.Drawing.Point(28, 264)
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.Name = "MODULES_UNLICENSED_T45C_BUTTON_SHOP"
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.TabIndex = 1213
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.TabStop = False
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_UNLICENSED_T45C_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_UNLICENSED_T45C_BUTTON_MAIN
        '
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_T45C
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.Name = "MODULES_UNLICENSED_T45C_BUTTON_MAIN"
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.TabIndex = 1477
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.TabStop = False
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN, "DCS: T-45C GOSHawk Community Module")
        Me.MODULES_UNLICENSED_T45C_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_UNLICENSED_UH60L
        '
        Me.MODULES_PANEL_UNLICENSED_UH60L.Controls.Add(Me.MODULES_UNLICENSED_UH60L_LABEL_TITLE)
        Me.MODULES_PANEL_UNLICENSED_UH60L.Controls.Add(Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS)
        Me.MODULES_PANEL_UNLICENSED_UH60L.Controls.Add(Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP)
        Me.MODULES_PANEL_UNLICENSED_UH60L.Controls.Add(Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN)
        Me.MODULES_PANEL_UNLICENSED_UH60L.Location = New System.Drawing.Point(606, 3)
        Me.MODULES_PANEL_UNLICENSED_UH60L.Name = "MODULES_PANEL_UNLICENSED_UH60L"
        Me.MODULES_PANEL_UNLICENSED_UH60L.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_UNLICENSED_UH60L.TabIndex = 1483
        Me.MODULES_PANEL_UNLICENSED_UH60L.Tag = "DCS, Community, UTILITY, Digital"
        '
        'MODULES_UNLICENSED_UH60L_LABEL_TITLE
        '
        Me.MODULES_UNLICENSED_UH60L_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_UH60L_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_UH60L_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_UH60L_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_UNLICENSED_UH60L_LABEL_TITLE.Name = "MODULES_UNLICENSED_UH60L_LABEL_TITLE"
        Me.MODULES_UNLICENSED_UH60L_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_UNLICENSED_UH60L_LABEL_TITLE.TabIndex = 1693
        Me.MODULES_UNLICENSED_UH60L_LABEL_TITLE.Text = "UH-60L BLACKHAWK"
        Me.MODULES_UNLICENSED_UH60L_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_UNLICENSED_UH60L_BUTTON_MANUALS
        '
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.Name = "MODULES_UNLICENSED_UH60L_BUTTON_MANUALS"
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.TabIndex = 1216
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.TabStop = False
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_UNLICENSED_UH60L_BUTTON_SHOP
        '
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_UNLICENSED_UH60L_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.Name = "MODULES_UNLICENSED_UH60L_BUTTON_SHOP"
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.TabIndex = 1217
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.TabStop = False
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MODULES_UNLICENSED_UH60L_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_UNLICENSED_UH60L_BUTTON_MAIN
        '
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_UH60L
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.Name = "MODULES_UNLICENSED_UH60L_BUTTON_MAIN"
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.TabIndex = 1476
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.TabStop = False
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER"
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN, "DCS: UH-60L Community Module")
        Me.MODULES_UNLICENSED_UH60L_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'TAB_CONTROL_MODULE_UNSUPPORTED
        '
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.AutoScroll = True
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Controls.Add(Me.FLOW_PANEL_UNSUPPORTED)
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Font = Nothing
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Name = "TAB_CONTROL_MODULE_UNSUPPORTED"
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.TabIndex = 8
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.Text = "Discontinued / Unsupported"
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_UNSUPPORTED.ToolTipText = Nothing
        '
        'FLOW_PANEL_UNSUPPORTED
        '
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.MODULES_PANEL_DISCONTINUED_HAWK)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.MODULES_PANEL_DISCONTINUED_TRAIN_CORE)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.MODULES_PANEL_DISCONTINUED_TRAIN_A10A)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.MODULES_PANEL_DISCONTINUED_TRAIN_F15C)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25A)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25T)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.MODULES_PANEL_DISCONTINUED_TRAIN_KA50)
        Me.FLOW_PANEL_UNSUPPORTED.Controls.Add(Me.MODULES_PANEL_DISCONTINUED_TRAIN_UH1H)
        Me.FLOW_PANEL_UNSUPPORTED.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_UNSUPPORTED.Name = "FLOW_PANEL_UNSUPPORTED"
        Me.FLOW_PANEL_UNSUPPORTED.Size = New System.Drawing.Size(1210, 586)
        Me.FLOW_PANEL_UNSUPPORTED.TabIndex = 1496
        '
        'MODULES_PANEL_DISCONTINUED_HAWK
        '
        Me.MODULES_PANEL_DISCONTINUED_HAWK.Controls.Add(Me.MODULES_DISCONTINUED_HAWK_LABEL_TITLE)
        Me.MODULES_PANEL_DISCONTINUED_HAWK.Controls.Add(Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN)
        Me.MODULES_PANEL_DISCONTINUED_HAWK.Location = New System.Drawing.Point(3, 3)
        Me.MODULES_PANEL_DISCONTINUED_HAWK.Name = "MODULES_PANEL_DISCONTINUED_HAWK"
        Me.MODULES_PANEL_DISCONTINUED_HAWK.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_DISCONTINUED_HAWK.TabIndex = 1488
        Me.MODULES_PANEL_DISCONTINUED_HAWK.Tag = "DCS, VEAO, LT-ATK"
        '
        'MODULES_DISCONTINUED_HAWK_LABEL_TITLE
        '
        Me.MODULES_DISCONTINUED_HAWK_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_HAWK_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_HAWK_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_HAWK_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_DISCONTINUED_HAWK_LABEL_TITLE.Name = "MODULES_DISCONTINUED_HAWK_LABEL_TITLE"
        Me.MODULES_DISCONTINUED_HAWK_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_DISCONTINUED_HAWK_LABEL_TITLE.TabIndex = 1692
        Me.MODULES_DISCONTINUED_HAWK_LABEL_TITLE.Text = "DCS: HAWK T.1A"
        Me.MODULES_DISCONTINUED_HAWK_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_DISCONTINUED_HAWK_BUTTON_MAIN
        '
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_HAWKT1A
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.Name = "MODULES_DISCONTINUED_HAWK_BUTTON_MAIN"
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.TabIndex = 1480
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.TabStop = False
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN, "DCS: Hawk T.1A Module")
        Me.MODULES_DISCONTINUED_HAWK_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_DISCONTINUED_TRAIN_CORE
        '
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_CORE.Controls.Add(Me.MODULES_DISCONTINUED_TRAINING_CORE_LABEL_TITLE)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_CORE.Controls.Add(Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_CORE.Location = New System.Drawing.Point(204, 3)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_CORE.Name = "MODULES_PANEL_DISCONTINUED_TRAIN_CORE"
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_CORE.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_CORE.TabIndex = 1489
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_CORE.Tag = "FC3, Eagle Dynamics"
        '
        'MODULES_DISCONTINUED_TRAINING_CORE_LABEL_TITLE
        '
        Me.MODULES_DISCONTINUED_TRAINING_CORE_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAINING_CORE_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAINING_CORE_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAINING_CORE_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_DISCONTINUED_TRAINING_CORE_LABEL_TITLE.Name = "MODULES_DISCONTINUED_TRAINING_CORE_LABEL_TITLE"
        Me.MODULES_DISCONTINUED_TRAINING_CORE_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_DISCONTINUED_TRAINING_CORE_LABEL_TITLE.TabIndex = 1692
        Me.MODULES_DISCONTINUED_TRAINING_CORE_LABEL_TITLE.Text = "VIDEO TRAINING CORE"
        Me.MODULES_DISCONTINUED_TRAINING_CORE_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN
        '
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_FC3
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.Name = "MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN"
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.TabIndex = 1481
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.TabStop = False
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN, "Flaming Cliffs 3 Training Core Video Module")
        Me.MODULES_DISCONTINUED_TRAIN_CORE_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_DISCONTINUED_TRAIN_A10A
        '
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_A10A.Controls.Add(Me.MODULES_DISCONTINUED_TRAINING_CORE_A10A_LABEL_TITLE)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_A10A.Controls.Add(Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_A10A.Location = New System.Drawing.Point(405, 3)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_A10A.Name = "MODULES_PANEL_DISCONTINUED_TRAIN_A10A"
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_A10A.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_A10A.TabIndex = 1490
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_A10A.Tag = "FC3, Eagle Dynamics"
        '
        'MODULES_DISCONTINUED_TRAINING_CORE_A10A_LABEL_TITLE
        '
        Me.MODULES_DISCONTINUED_TRAINING_CORE_A10A_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAINING_CORE_A10A_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAINING_CORE_A10A_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAINING_CORE_A10A_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_DISCONTINUED_TRAINING_CORE_A10A_LABEL_TITLE.Name = "MODULES_DISCONTINUED_TRAINING_CORE_A10A_LABEL_TITLE"
        Me.MODULES_DISCONTINUED_TRAINING_CORE_A10A_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_DISCONTINUED_TRAINING_CORE_A10A_LABEL_TITLE.TabIndex = 1692
        Me.MODULES_DISCONTINUED_TRAINING_CORE_A10A_LABEL_TITLE.Text = "VIDEO TRAINING A-10A"
        Me.MODULES_DISCONTINUED_TRAINING_CORE_A10A_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN
        '
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10A
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.Name = "MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN"
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.TabIndex = 1482
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.TabStop = False
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN, "Flaming Cliffs 3 Training A-10A Video Module")
        Me.MODULES_DISCONTINUED_TRAIN_A10A_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_DISCONTINUED_TRAIN_F15C
        '
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_F15C.Controls.Add(Me.MODULES_DISCONTINUED_TRAINING_F15C_LABEL_TITLE)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_F15C.Controls.Add(Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_F15C.Location = New System.Drawing.Point(606, 3)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_F15C.Name = "MODULES_PANEL_DISCONTINUED_TRAIN_F15C"
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_F15C.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_F15C.TabIndex = 1491
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_F15C.Tag = "FC3, Eagle Dynamics"
        '
        'MODULES_DISCONTINUED_TRAINING_F15C_LABEL_TITLE
        '
        Me.MODULES_DISCONTINUED_TRAINING_F15C_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAINING_F15C_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAINING_F15C_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAINING_F15C_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_DISCONTINUED_TRAINING_F15C_LABEL_TITLE.Name = "MODULES_DISCONTINUED_TRAINING_F15C_LABEL_TITLE"
        Me.MODULES_DISCONTINUED_TRAINING_F15C_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_DISCONTINUED_TRAINING_F15C_LABEL_TITLE.TabIndex = 1692
        Me.MODULES_DISCONTINUED_TRAINING_F15C_LABEL_TITLE.Text = "VIDEO TRAINING F-15C"
        Me.MODULES_DISCONTINUED_TRAINING_F15C_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN
        '
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_F15C
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.Name = "MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN"
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.TabIndex = 1483
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.TabStop = False
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN, "Flaming Cliffs 3 Training F-15C Video Module")
        Me.MODULES_DISCONTINUED_TRAIN_F15C_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_DISCONTINUED_TRAIN_SU25A
        '
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25A.Controls.Add(Me.MODULES_DISCONTINUED_TRAINING_CORE_SU25A_LABEL_TITLE)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25A.Controls.Add(Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25A.Location = New System.Drawing.Point(807, 3)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25A.Name = "MODULES_PANEL_DISCONTINUED_TRAIN_SU25A"
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25A.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25A.TabIndex = 1492
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25A.Tag = "FC3, Eagle Dynamics"
        '
        'MODULES_DISCONTINUED_TRAINING_CORE_SU25A_LABEL_TITLE
        '
        Me.MODULES_DISCONTINUED_TRAINING_CORE_SU25A_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAINING_CORE_SU25A_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAINING_CORE_SU25A_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAINING_CORE_SU25A_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_DISCONTINUED_TRAINING_CORE_SU25A_LABEL_TITLE.Name = "MODULES_DISCONTINUED_TRAINING_CORE_SU25A_LABEL_TITLE"
        Me.MODULES_DISCONTINUED_TRAINING_CORE_SU25A_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_DISCONTINUED_TRAINING_CORE_SU25A_LABEL_TITLE.TabIndex = 1692
        Me.MODULES_DISCONTINUED_TRAINING_CORE_SU25A_LABEL_TITLE.Text = "VIDEO TRAINING SU-25A"
        Me.MODULES_DISCONTINUED_TRAINING_CORE_SU25A_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN
        '
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_SU25A
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.Name = "MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN"
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.TabIndex = 1484
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.TabStop = False
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN, "Flaming Cliffs 3 Training Su-25A Video Module")
        Me.MODULES_DISCONTINUED_TRAIN_SU25A_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_DISCONTINUED_TRAIN_SU25T
        '
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25T.Controls.Add(Me.MODULES_DISCONTINUED_TRAINING_SU25T_LABEL_TITLE)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25T.Controls.Add(Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25T.Location = New System.Drawing.Point(1008, 3)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25T.Name = "MODULES_PANEL_DISCONTINUED_TRAIN_SU25T"
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25T.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25T.TabIndex = 1493
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_SU25T.Tag = "FC3, Eagle Dynamics"
        '
        'MODULES_DISCONTINUED_TRAINING_SU25T_LABEL_TITLE
        '
        Me.MODULES_DISCONTINUED_TRAINING_SU25T_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAINING_SU25T_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAINING_SU25T_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAINING_SU25T_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_DISCONTINUED_TRAINING_SU25T_LABEL_TITLE.Name = "MODULES_DISCONTINUED_TRAINING_SU25T_LABEL_TITLE"
        Me.MODULES_DISCONTINUED_TRAINING_SU25T_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_DISCONTINUED_TRAINING_SU25T_LABEL_TITLE.TabIndex = 1692
        Me.MODULES_DISCONTINUED_TRAINING_SU25T_LABEL_TITLE.Text = "VIDEO TRAINING SU-25T"
        Me.MODULES_DISCONTINUED_TRAINING_SU25T_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN
        '
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_SU25T
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.Name = "MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN"
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.TabIndex = 1485
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.TabStop = False
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN, "Flaming Cliffs 3 Training Su-25T Video Module")
        Me.MODULES_DISCONTINUED_TRAIN_SU25T_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_DISCONTINUED_TRAIN_KA50
        '
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_KA50.Controls.Add(Me.MODULES_DISCONTINUED_TRAINING_KA50_LABEL_TITLE)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_KA50.Controls.Add(Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_KA50.Location = New System.Drawing.Point(3, 295)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_KA50.Name = "MODULES_PANEL_DISCONTINUED_TRAIN_KA50"
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_KA50.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_KA50.TabIndex = 1494
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_KA50.Tag = "DCS, Eagle Dynamics"
        '
        'MODULES_DISCONTINUED_TRAINING_KA50_LABEL_TITLE
        '
        Me.MODULES_DISCONTINUED_TRAINING_KA50_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAINING_KA50_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAINING_KA50_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAINING_KA50_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_DISCONTINUED_TRAINING_KA50_LABEL_TITLE.Name = "MODULES_DISCONTINUED_TRAINING_KA50_LABEL_TITLE"
        Me.MODULES_DISCONTINUED_TRAINING_KA50_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_DISCONTINUED_TRAINING_KA50_LABEL_TITLE.TabIndex = 1692
        Me.MODULES_DISCONTINUED_TRAINING_KA50_LABEL_TITLE.Text = "VIDEO TRAINING KA-50"
        Me.MODULES_DISCONTINUED_TRAINING_KA50_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN
        '
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_KA50V2
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.Name = "MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN"
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.TabIndex = 1486
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.TabStop = False
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN, "Training Ka-50 Video Module")
        Me.MODULES_DISCONTINUED_TRAIN_KA50_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULES_PANEL_DISCONTINUED_TRAIN_UH1H
        '
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_UH1H.Controls.Add(Me.MODULES_DISCONTINUED_TRAINING_UH1H_LABEL_TITLE)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_UH1H.Controls.Add(Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_UH1H.Location = New System.Drawing.Point(204, 295)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_UH1H.Name = "MODULES_PANEL_DISCONTINUED_TRAIN_UH1H"
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_UH1H.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_UH1H.TabIndex = 1495
        Me.MODULES_PANEL_DISCONTINUED_TRAIN_UH1H.Tag = "DCS, Eagle Dynamics"
        '
        'MODULES_DISCONTINUED_TRAINING_UH1H_LABEL_TITLE
        '
        Me.MODULES_DISCONTINUED_TRAINING_UH1H_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAINING_UH1H_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAINING_UH1H_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAINING_UH1H_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_DISCONTINUED_TRAINING_UH1H_LABEL_TITLE.Name = "MODULES_DISCONTINUED_TRAINING_UH1H_LABEL_TITLE"
        Me.MODULES_DISCONTINUED_TRAINING_UH1H_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_DISCONTINUED_TRAINING_UH1H_LABEL_TITLE.TabIndex = 1692
        Me.MODULES_DISCONTINUED_TRAINING_UH1H_LABEL_TITLE.Text = "VIDEO TRAINING UH1H"
        Me.MODULES_DISCONTINUED_TRAINING_UH1H_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN
        '
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_UH1H
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.Name = "MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN"
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.TabIndex = 1487
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.TabStop = False
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN, "Training UH-1H Video Module")
        Me.MODULES_DISCONTINUED_TRAIN_UH1H_BUTTON_MAIN.UseVisualStyleBackColor = True
        '
        'MODULE_INFO_PANEL_BORDER
        '
        Me.MODULE_INFO_PANEL_BORDER.Controls.Add(Me.MODULE_INFO_PANEL)
        Me.MODULE_INFO_PANEL_BORDER.Location = New System.Drawing.Point(0, 0)
        Me.MODULE_INFO_PANEL_BORDER.Name = "MODULE_INFO_PANEL_BORDER"
        Me.MODULE_INFO_PANEL_BORDER.Padding = New System.Windows.Forms.Padding(1)
        Me.MODULE_INFO_PANEL_BORDER.Size = New System.Drawing.Size(1234, 665)
        Me.MODULE_INFO_PANEL_BORDER.TabIndex = 2601
        Me.MODULE_INFO_PANEL_BORDER.Visible = False
        '
        'MODULE_INFO_PANEL
        '
        Me.MODULE_INFO_PANEL.AutoScroll = True
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_TRAILER)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_STEAM)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_SHOP)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_UNINSTALL)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_INSTALL)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_PANEL_FLOW)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_PANEL_DIVIDER_001)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_PANEL_OPERATORS)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_BOXART)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_HTML_YT_CODE)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_STATE)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_PANEL_CLOSE_BUTTON)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_LOGO)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_RELDATE_VERSION)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_CATEGORY)
        Me.MODULE_INFO_PANEL.Controls.Add(Me.MODULE_INFO_TITLE)
        Me.MODULE_INFO_PANEL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MODULE_INFO_PANEL.Location = New System.Drawing.Point(1, 1)
        Me.MODULE_INFO_PANEL.Name = "MODULE_INFO_PANEL"
        Me.MODULE_INFO_PANEL.Size = New System.Drawing.Size(1232, 663)
        Me.MODULE_INFO_PANEL.TabIndex = 1489
        Me.MODULE_INFO_PANEL.Visible = False
        '
        'MODULE_INFO_TRAILER
        '
        Me.MODULE_INFO_TRAILER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULE_INFO_TRAILER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULE_INFO_TRAILER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULE_INFO_TRAILER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MODULE_INFO_TRAILER.ForeColor = System.Drawing.Color.Black
        Me.MODULE_INFO_TRAILER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULE_INFO_TRAILER.Location = New System.Drawing.Point(13, 438)
        Me.MODULE_INFO_TRAILER.Name = "MODULE_INFO_TRAILER"
        Me.MODULE_INFO_TRAILER.Size = New System.Drawing.Size(175, 38)
        Me.MODULE_INFO_TRAILER.TabIndex = 1120
        Me.MODULE_INFO_TRAILER.Text = "VIEW PRODUCT TRAILER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THROUGH YOUTUBE / VIMEO"
        Me.MODULE_INFO_TRAILER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULE_INFO_TRAILER.UseVisualStyleBackColor = True
        '
        'MODULE_INFO_STEAM
        '
        Me.MODULE_INFO_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULE_INFO_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULE_INFO_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULE_INFO_STEAM.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MODULE_INFO_STEAM.ForeColor = System.Drawing.Color.Black
        Me.MODULE_INFO_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULE_INFO_STEAM.Location = New System.Drawing.Point(13, 395)
        Me.MODULE_INFO_STEAM.Name = "MODULE_INFO_STEAM"
        Me.MODULE_INFO_STEAM.Size = New System.Drawing.Size(175, 38)
        Me.MODULE_INFO_STEAM.TabIndex = 1119
        Me.MODULE_INFO_STEAM.Text = "PURCHASE MODULE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THROUGH STEAM"
        Me.MODULE_INFO_STEAM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULE_INFO_STEAM.UseVisualStyleBackColor = True
        '
        'MODULE_INFO_SHOP
        '
        Me.MODULE_INFO_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULE_INFO_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
End Class
