Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart76()
        '
        'OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX
        '
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Items.AddRange(New Object() {"USE ON BOTH HANDS", "USE ON LEFT HAND", "USE ON RIGHT HAND", "NO POINTERS"})
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Location = New System.Drawing.Point(230, 560)
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Name = "OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX"
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Size = New System.Drawing.Size(161, 22)
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.TabIndex = 4807
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX, "VR Controller Pointer Device")
        '
        'OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.Location = New System.Drawing.Point(230, 510)
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.TabIndex = 4805
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH, "Enables VR Hand Controllers Control Joint Throttle")
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.Location = New System.Drawing.Point(230, 350)
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.TabIndex = 4802
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH, "Enables Mouse Cursor Confinement to Sim Window")
        Me.OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.Location = New System.Drawing.Point(230, 535)
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.TabIndex = 4797
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH, "Enables VR Hand Controllers Hand Interaction only when being Held.")
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.Location = New System.Drawing.Point(230, 485)
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.TabIndex = 4795
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH, "Enables VR Hand Controllers Control Throttle")
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.Location = New System.Drawing.Point(230, 460)
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.TabIndex = 4793
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH, "Enables VR Hand Controllers Control Flight Stick")
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.Location = New System.Drawing.Point(230, 435)
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.TabIndex = 4791
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH, "Enables VR Hand Controller Debug Display")
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.Location = New System.Drawing.Point(230, 410)
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.TabIndex = 4789
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH, "Enables VR Hand Controllers")
        Me.OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.Location = New System.Drawing.Point(230, 121)
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.TabIndex = 4787
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH, "Enables Force Headset Audio")
        Me.OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.Location = New System.Drawing.Point(230, 325)
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.TabIndex = 4785
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH, "Enables VR Mouse Pointer")
        Me.OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX
        '
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.Items.AddRange(New Object() {"LEFT EYE", "RIGHT EYE", "BOTH EYES"})
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.Location = New System.Drawing.Point(230, 272)
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.Name = "OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX"
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.Size = New System.Drawing.Size(161, 22)
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.TabIndex = 4780
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX, "Sets the Mirror source")
        '
        'OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR
        '
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Location = New System.Drawing.Point(412, 148)
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Maximum = 100
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Minimum = 10
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Name = "OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR"
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Size = New System.Drawing.Size(230, 16)
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.TabIndex = 4783
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR, "VR MSAA Mask Size")
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value = 35
        Me.OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR
        '
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Location = New System.Drawing.Point(412, 98)
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Maximum = 750
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Minimum = 550
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Name = "OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR"
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Size = New System.Drawing.Size(230, 16)
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.TabIndex = 4782
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR, "VR IPD Distance")
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Value = 635
        Me.OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR
        '
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Location = New System.Drawing.Point(412, 48)
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Maximum = 25
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Minimum = 5
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Name = "OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR"
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Size = New System.Drawing.Size(230, 16)
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.TabIndex = 4781
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR, "VR Pixel Density")
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.Location = New System.Drawing.Point(230, 222)
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.TabIndex = 4778
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH, "Enables VR Mirror to be same resolution as DCS resolution")
        Me.OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Location = New System.Drawing.Point(230, 96)
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.TabIndex = 4777
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH, "Enables VR Bloom")
        Me.OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Location = New System.Drawing.Point(230, 71)
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.TabIndex = 4776
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH, "Enables the MSAA Mask")
        Me.OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.Location = New System.Drawing.Point(230, 46)
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.TabIndex = 4775
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH, "Enables Custom IPD")
        Me.OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.Location = New System.Drawing.Point(230, 247)
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.TabIndex = 4779
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH, "Enables Mirror Crop ")
        Me.OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH
        '
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Location = New System.Drawing.Point(230, 21)
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Name = "OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH"
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.TabIndex = 4774
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH, "Enables VR Rendering")
    End Sub


End Class
