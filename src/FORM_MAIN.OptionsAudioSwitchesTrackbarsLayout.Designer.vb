Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart81()
        '
        'OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE
        '
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE.Name = "OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE"
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE.Size = New System.Drawing.Size(150, 22)
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE.TabIndex = 9973
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE
        '
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE.Location = New System.Drawing.Point(565, 180)
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE.Name = "OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE"
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE.Size = New System.Drawing.Size(150, 22)
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE.TabIndex = 9972
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_AUDIO_UI_VALUE
        '
        Me.OPTIONS_EDITOR_AUDIO_UI_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_UI_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_UI_VALUE.Location = New System.Drawing.Point(565, 125)
        Me.OPTIONS_EDITOR_AUDIO_UI_VALUE.Name = "OPTIONS_EDITOR_AUDIO_UI_VALUE"
        Me.OPTIONS_EDITOR_AUDIO_UI_VALUE.Size = New System.Drawing.Size(150, 22)
        Me.OPTIONS_EDITOR_AUDIO_UI_VALUE.TabIndex = 9971
        Me.OPTIONS_EDITOR_AUDIO_UI_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_AUDIO_MUSIC_VALUE
        '
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_VALUE.Location = New System.Drawing.Point(565, 100)
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_VALUE.Name = "OPTIONS_EDITOR_AUDIO_MUSIC_VALUE"
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_VALUE.Size = New System.Drawing.Size(150, 22)
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_VALUE.TabIndex = 9970
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_VALUE.Text = "Value"
        '
        'OPTIONS_EDITOR_AUDIO_MICMODE_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_MICMODE_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_MICMODE_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_MICMODE_LABEL.Location = New System.Drawing.Point(6, 522)
        Me.OPTIONS_EDITOR_AUDIO_MICMODE_LABEL.Name = "OPTIONS_EDITOR_AUDIO_MICMODE_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_MICMODE_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_MICMODE_LABEL.TabIndex = 9968
        Me.OPTIONS_EDITOR_AUDIO_MICMODE_LABEL.Text = "Mic. transmit mode"
        '
        'OPTIONS_EDITOR_AUDIO_TURNSERVERS_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_TURNSERVERS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_TURNSERVERS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_TURNSERVERS_LABEL.Location = New System.Drawing.Point(6, 497)
        Me.OPTIONS_EDITOR_AUDIO_TURNSERVERS_LABEL.Name = "OPTIONS_EDITOR_AUDIO_TURNSERVERS_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_TURNSERVERS_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_TURNSERVERS_LABEL.TabIndex = 9967
        Me.OPTIONS_EDITOR_AUDIO_TURNSERVERS_LABEL.Text = "Use T.U.R.N. servers"
        '
        'OPTIONS_EDITOR_AUDIO_VOICECOMMS_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_VOICECOMMS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_VOICECOMMS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_VOICECOMMS_LABEL.Location = New System.Drawing.Point(6, 472)
        Me.OPTIONS_EDITOR_AUDIO_VOICECOMMS_LABEL.Name = "OPTIONS_EDITOR_AUDIO_VOICECOMMS_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_VOICECOMMS_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_VOICECOMMS_LABEL.TabIndex = 9966
        Me.OPTIONS_EDITOR_AUDIO_VOICECOMMS_LABEL.Text = "Voice chat enabled"
        '
        'OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_LABEL.Location = New System.Drawing.Point(365, 365)
        Me.OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_LABEL.Name = "OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_LABEL.TabIndex = 9965
        Me.OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_LABEL.Text = "Radio subtitles"
        '
        'OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_LABEL.Location = New System.Drawing.Point(365, 340)
        Me.OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_LABEL.Name = "OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_LABEL.TabIndex = 9964
        Me.OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_LABEL.Text = "Radio traffic"
        '
        'OPTIONS_EDITOR_AUDIO_HELMETEXT_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_LABEL.Location = New System.Drawing.Point(6, 415)
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_LABEL.Name = "OPTIONS_EDITOR_AUDIO_HELMETEXT_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_LABEL.TabIndex = 9963
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_LABEL.Text = "Helmet audio FX - Ext."
        '
        'OPTIONS_EDITOR_AUDIO_HELMETINT_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_LABEL.Location = New System.Drawing.Point(6, 390)
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_LABEL.Name = "OPTIONS_EDITOR_AUDIO_HELMETINT_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_LABEL.TabIndex = 9962
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_LABEL.Text = "Helmet audio FX - Int."
        '
        'OPTIONS_EDITOR_AUDIO_AFTERBURNERS_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_AFTERBURNERS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_AFTERBURNERS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_AFTERBURNERS_LABEL.Location = New System.Drawing.Point(6, 365)
        Me.OPTIONS_EDITOR_AUDIO_AFTERBURNERS_LABEL.Name = "OPTIONS_EDITOR_AUDIO_AFTERBURNERS_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_AFTERBURNERS_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_AFTERBURNERS_LABEL.TabIndex = 9961
        Me.OPTIONS_EDITOR_AUDIO_AFTERBURNERS_LABEL.Text = "Amplified afterburners"
        '
        'OPTIONS_EDITOR_AUDIO_BREATHING_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_BREATHING_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_BREATHING_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_BREATHING_LABEL.Location = New System.Drawing.Point(6, 340)
        Me.OPTIONS_EDITOR_AUDIO_BREATHING_LABEL.Name = "OPTIONS_EDITOR_AUDIO_BREATHING_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_BREATHING_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_BREATHING_LABEL.TabIndex = 9960
        Me.OPTIONS_EDITOR_AUDIO_BREATHING_LABEL.Text = "Situational breathing FX"
        '
        'OPTIONS_EDITOR_AUDIO_SWITCHES_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_LABEL.Location = New System.Drawing.Point(6, 285)
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_LABEL.Name = "OPTIONS_EDITOR_AUDIO_SWITCHES_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_LABEL.TabIndex = 9959
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_LABEL.Text = "Switches amplifier"
        '
        'OPTIONS_EDITOR_AUDIO_HEADPHONES_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_LABEL.Location = New System.Drawing.Point(6, 260)
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_LABEL.Name = "OPTIONS_EDITOR_AUDIO_HEADPHONES_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_LABEL.TabIndex = 9958
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_LABEL.Text = "Player headphones"
        '
        'OPTIONS_EDITOR_AUDIO_COCKPIT_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_COCKPIT_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_COCKPIT_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_COCKPIT_LABEL.Location = New System.Drawing.Point(6, 235)
        Me.OPTIONS_EDITOR_AUDIO_COCKPIT_LABEL.Name = "OPTIONS_EDITOR_AUDIO_COCKPIT_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_COCKPIT_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_COCKPIT_LABEL.TabIndex = 9957
        Me.OPTIONS_EDITOR_AUDIO_COCKPIT_LABEL.Text = "Cockpit environment"
        '
        'OPTIONS_EDITOR_AUDIO_EXTERNAL_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_LABEL.Location = New System.Drawing.Point(6, 180)
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_LABEL.Name = "OPTIONS_EDITOR_AUDIO_EXTERNAL_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_LABEL.TabIndex = 9956
        Me.OPTIONS_EDITOR_AUDIO_EXTERNAL_LABEL.Text = "External environment"
        '
        'OPTIONS_EDITOR_AUDIO_UI_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_UI_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_UI_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_UI_LABEL.Location = New System.Drawing.Point(6, 125)
        Me.OPTIONS_EDITOR_AUDIO_UI_LABEL.Name = "OPTIONS_EDITOR_AUDIO_UI_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_UI_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_UI_LABEL.TabIndex = 9955
        Me.OPTIONS_EDITOR_AUDIO_UI_LABEL.Text = "UI elements"
        '
        'OPTIONS_EDITOR_AUDIO_MENU_MUSIC_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_MENU_MUSIC_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_MENU_MUSIC_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_MENU_MUSIC_LABEL.Location = New System.Drawing.Point(6, 100)
        Me.OPTIONS_EDITOR_AUDIO_MENU_MUSIC_LABEL.Name = "OPTIONS_EDITOR_AUDIO_MENU_MUSIC_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_MENU_MUSIC_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_MENU_MUSIC_LABEL.TabIndex = 9954
        Me.OPTIONS_EDITOR_AUDIO_MENU_MUSIC_LABEL.Text = "Menu music"
        '
        'OPTIONS_EDITOR_AUDIO_MUTE_MASTER_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_MUTE_MASTER_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_MUTE_MASTER_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_MUTE_MASTER_LABEL.Location = New System.Drawing.Point(6, 45)
        Me.OPTIONS_EDITOR_AUDIO_MUTE_MASTER_LABEL.Name = "OPTIONS_EDITOR_AUDIO_MUTE_MASTER_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_MUTE_MASTER_LABEL.Size = New System.Drawing.Size(163, 22)
        Me.OPTIONS_EDITOR_AUDIO_MUTE_MASTER_LABEL.TabIndex = 9953
        Me.OPTIONS_EDITOR_AUDIO_MUTE_MASTER_LABEL.Text = "Mute when minimized"
        '
        'OPTIONS_EDITOR_AUDIO_TURN_SWITCH
        '
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Location = New System.Drawing.Point(175, 497)
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Name = "OPTIONS_EDITOR_AUDIO_TURN_SWITCH"
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.TabIndex = 5158
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH, "Use TURN Servers for Voice Comms (Recommended if using a VPN, or Moderate/Strict" & _
        " NAT Connection)")
        Me.OPTIONS_EDITOR_AUDIO_TURN_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX
        '
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.AllowDrop = True
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.CausesValidation = False
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.FormattingEnabled = True
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.ItemHeight = 16
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.Items.AddRange(New Object() {"ACTIVATED", "MUTED", "PUSH TO TALK"})
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.Location = New System.Drawing.Point(175, 522)
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.Name = "OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX"
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.Size = New System.Drawing.Size(120, 22)
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.TabIndex = 5156
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX, "Voice Comm Microphone Transmit Mode")
        '
        'OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH
        '
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Location = New System.Drawing.Point(175, 472)
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Name = "OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH"
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.TabIndex = 5155
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH, "Enables Embedded Voice Comms")
        Me.OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH
        '
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Location = New System.Drawing.Point(534, 365)
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Name = "OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH"
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.TabIndex = 5154
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH, "Enables Radio Transmission Subtitles")
        Me.OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH
        '
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Location = New System.Drawing.Point(534, 340)
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Name = "OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH"
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.TabIndex = 5153
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH, "Enables AI Radio Transmissions")
        Me.OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH
        '
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Location = New System.Drawing.Point(175, 415)
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Name = "OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH"
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.TabIndex = 5152
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH, "Enables Helmet Audio Effects on External Views")
        Me.OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH
        '
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Location = New System.Drawing.Point(175, 390)
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Name = "OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH"
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.TabIndex = 5151
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH, "Enables Helmet Audio Effects")
        Me.OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH
        '
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Location = New System.Drawing.Point(175, 365)
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Name = "OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH"
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.TabIndex = 5150
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH, "Enables Amplified Engine Sounds")
        Me.OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_BREATH_SWITCH
        '
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Location = New System.Drawing.Point(175, 340)
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Name = "OPTIONS_EDITOR_AUDIO_BREATH_SWITCH"
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.TabIndex = 5149
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH, "Enables Situational Breathing Effects")
        Me.OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_MUTE_SWITCH
        '
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.Location = New System.Drawing.Point(175, 45)
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.Name = "OPTIONS_EDITOR_AUDIO_MUTE_SWITCH"
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.TabIndex = 5148
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH, "Mutes the Sim Audio when Minimized / Window Out of Focus")
        Me.OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR
        '
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Location = New System.Drawing.Point(175, 288)
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Maximum = 300
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Name = "OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR"
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Size = New System.Drawing.Size(371, 16)
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.TabIndex = 5136
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR, "Controls Switchology Sounds Amplifier (Making Cockpit Switches Louder/Quieter).")
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR
        '
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Location = New System.Drawing.Point(175, 263)
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Maximum = 100
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Name = "OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR"
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Size = New System.Drawing.Size(371, 16)
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.TabIndex = 5133
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR, "Player / Pilot Headset Interface Volume")
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR
        '
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Location = New System.Drawing.Point(175, 238)
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Maximum = 100
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Name = "OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR"
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Size = New System.Drawing.Size(371, 16)
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.TabIndex = 5130
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR, "Cockpit Environment Volume")
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR
        '
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Location = New System.Drawing.Point(175, 183)
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Maximum = 100
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Name = "OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR"
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Size = New System.Drawing.Size(371, 16)
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.TabIndex = 5126
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR, "External Environment Volume")
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR
        '
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Location = New System.Drawing.Point(175, 128)
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Maximum = 100
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Name = "OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR"
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Size = New System.Drawing.Size(371, 16)
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.TabIndex = 5122
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR, "GUI Interface Elements Volume Control")
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR
        '
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Location = New System.Drawing.Point(175, 103)
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Maximum = 100
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Name = "OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR"
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Size = New System.Drawing.Size(371, 16)
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.TabIndex = 5119
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR, "GUI Menu Music Volume Control")
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR
        '
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
    End Sub
End Class
