Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart82()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim DataPoint5 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim DataPoint6 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim DataPoint7 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Location = New System.Drawing.Point(175, 22)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Maximum = 100
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Minimum = 0
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Name = "OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR"
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Size = New System.Drawing.Size(371, 16)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.TabIndex = 5115
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR, "Master Volume Control")
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_AUDIO_MASTER_LABEL
        '
        Me.OPTIONS_EDITOR_AUDIO_MASTER_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_MASTER_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_LABEL.Location = New System.Drawing.Point(6, 20)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_LABEL.Name = "OPTIONS_EDITOR_AUDIO_MASTER_LABEL"
        Me.OPTIONS_EDITOR_AUDIO_MASTER_LABEL.Size = New System.Drawing.Size(WM_NCLBUTTONDBLCLK, 22)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_LABEL.TabIndex = 9952
        Me.OPTIONS_EDITOR_AUDIO_MASTER_LABEL.Text = "Master volume"
        '
        'OPTIONS_EDITOR_AUDIO_MASTER_VALUE
        '
        Me.OPTIONS_EDITOR_AUDIO_MASTER_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_AUDIO_MASTER_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_VALUE.Location = New System.Drawing.Point(565, 20)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_VALUE.Name = "OPTIONS_EDITOR_AUDIO_MASTER_VALUE"
        Me.OPTIONS_EDITOR_AUDIO_MASTER_VALUE.Size = New System.Drawing.Size(150, 22)
        Me.OPTIONS_EDITOR_AUDIO_MASTER_VALUE.TabIndex = 9969
        Me.OPTIONS_EDITOR_AUDIO_MASTER_VALUE.Text = "Value"
        '
        'TAB_CONTROL_OPTIONS_MISC
        '
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_SRVSCRNSHOTS_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_SERVER_OPTIONS_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_LAUNCH_OPTIONS_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MSNEDITOR_OPTIONS_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_INPUT_OPTIONS_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_OPTIONS_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVE_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_FFB_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_SYNCINPUTS_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_COLLECTSTATS_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_LABEL)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH)
        Me.TAB_CONTROL_OPTIONS_MISC.Controls.Add(Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH)
        Me.TAB_CONTROL_OPTIONS_MISC.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_MISC.Name = "TAB_CONTROL_OPTIONS_MISC"
        Me.TAB_CONTROL_OPTIONS_MISC.Size = New System.Drawing.Size(807, 585)
        Me.TAB_CONTROL_OPTIONS_MISC.TabIndex = 7
        Me.TAB_CONTROL_OPTIONS_MISC.Text = "Miscellaneous"
        '
        'OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH
        '
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.Location = New System.Drawing.Point(250, 313)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.Name = "OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH"
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.TabIndex = 9957
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH, "Allow Server Admins to take screenshots of your screen.")
        Me.OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_MISC_SRVSCRNSHOTS_LABEL
        '
        Me.OPTIONS_EDITOR_MISC_SRVSCRNSHOTS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_SRVSCRNSHOTS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_MISC_SRVSCRNSHOTS_LABEL.Location = New System.Drawing.Point(6, 313)
        Me.OPTIONS_EDITOR_MISC_SRVSCRNSHOTS_LABEL.Name = "OPTIONS_EDITOR_MISC_SRVSCRNSHOTS_LABEL"
        Me.OPTIONS_EDITOR_MISC_SRVSCRNSHOTS_LABEL.Size = New System.Drawing.Size(220, 20)
        Me.OPTIONS_EDITOR_MISC_SRVSCRNSHOTS_LABEL.TabIndex = 9956
        Me.OPTIONS_EDITOR_MISC_SRVSCRNSHOTS_LABEL.Text = "Allow servers to take screenshots"
        '
        'OPTIONS_EDITOR_SERVER_OPTIONS_LABEL
        '
        Me.OPTIONS_EDITOR_SERVER_OPTIONS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_SERVER_OPTIONS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_SERVER_OPTIONS_LABEL.Location = New System.Drawing.Point(0, 291)
        Me.OPTIONS_EDITOR_SERVER_OPTIONS_LABEL.Name = "OPTIONS_EDITOR_SERVER_OPTIONS_LABEL"
        Me.OPTIONS_EDITOR_SERVER_OPTIONS_LABEL.Size = New System.Drawing.Size(214, 18)
        Me.OPTIONS_EDITOR_SERVER_OPTIONS_LABEL.TabIndex = 9955
        Me.OPTIONS_EDITOR_SERVER_OPTIONS_LABEL.Text = "DCS Server options"
        '
        'OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL
        '
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL.Location = New System.Drawing.Point(6, 47)
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL.Name = "OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL"
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL.Size = New System.Drawing.Size(220, 20)
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL.TabIndex = 5136
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL.Text = "Use DCS embedded launcher"
        '
        'OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH
        '
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Location = New System.Drawing.Point(250, 46)
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Name = "OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH"
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.TabIndex = 5135
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH, "Auto Signs into DCS Auth Server.")
        Me.OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_MISC_LAUNCH_OPTIONS_LABEL
        '
        Me.OPTIONS_EDITOR_MISC_LAUNCH_OPTIONS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_LAUNCH_OPTIONS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_MISC_LAUNCH_OPTIONS_LABEL.Location = New System.Drawing.Point(0, 0)
        Me.OPTIONS_EDITOR_MISC_LAUNCH_OPTIONS_LABEL.Name = "OPTIONS_EDITOR_MISC_LAUNCH_OPTIONS_LABEL"
        Me.OPTIONS_EDITOR_MISC_LAUNCH_OPTIONS_LABEL.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_MISC_LAUNCH_OPTIONS_LABEL.TabIndex = 5134
        Me.OPTIONS_EDITOR_MISC_LAUNCH_OPTIONS_LABEL.Text = "DCS Launch options"
        '
        'OPTIONS_EDITOR_MSNEDITOR_OPTIONS_LABEL
        '
        Me.OPTIONS_EDITOR_MSNEDITOR_OPTIONS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MSNEDITOR_OPTIONS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_MSNEDITOR_OPTIONS_LABEL.Location = New System.Drawing.Point(0, 211)
        Me.OPTIONS_EDITOR_MSNEDITOR_OPTIONS_LABEL.Name = "OPTIONS_EDITOR_MSNEDITOR_OPTIONS_LABEL"
        Me.OPTIONS_EDITOR_MSNEDITOR_OPTIONS_LABEL.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_MSNEDITOR_OPTIONS_LABEL.TabIndex = 5132
        Me.OPTIONS_EDITOR_MSNEDITOR_OPTIONS_LABEL.Text = "DCS Mission editor options"
        '
        'OPTIONS_EDITOR_INPUT_OPTIONS_LABEL
        '
        Me.OPTIONS_EDITOR_INPUT_OPTIONS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_INPUT_OPTIONS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_INPUT_OPTIONS_LABEL.Location = New System.Drawing.Point(0, 131)
        Me.OPTIONS_EDITOR_INPUT_OPTIONS_LABEL.Name = "OPTIONS_EDITOR_INPUT_OPTIONS_LABEL"
        Me.OPTIONS_EDITOR_INPUT_OPTIONS_LABEL.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_INPUT_OPTIONS_LABEL.TabIndex = 5131
        Me.OPTIONS_EDITOR_INPUT_OPTIONS_LABEL.Text = "DCS Input options"
        '
        'OPTIONS_EDITOR_MISC_OPTIONS_LABEL
        '
        Me.OPTIONS_EDITOR_MISC_OPTIONS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_OPTIONS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_LABEL.Location = New System.Drawing.Point(0, 76)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_LABEL.Name = "OPTIONS_EDITOR_MISC_OPTIONS_LABEL"
        Me.OPTIONS_EDITOR_MISC_OPTIONS_LABEL.Size = New System.Drawing.Size(292, 18)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_LABEL.TabIndex = 5130
        Me.OPTIONS_EDITOR_MISC_OPTIONS_LABEL.Text = "DCS Misc. options"
        '
        'OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE
        '
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE.Location = New System.Drawing.Point(447, 258)
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE.Name = "OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE"
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE.Size = New System.Drawing.Size(90, 20)
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE.TabIndex = 5129
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE.Text = "0 Minute(s)"
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_LABEL
        '
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_LABEL.Location = New System.Drawing.Point(6, 258)
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_LABEL.Name = "OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_LABEL"
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_LABEL.Size = New System.Drawing.Size(220, 20)
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_LABEL.TabIndex = 5127
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_LABEL.Text = "Mission editor auto save interval"
        '
        'OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVE_LABEL
        '
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVE_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVE_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVE_LABEL.Location = New System.Drawing.Point(6, 233)
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVE_LABEL.Name = "OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVE_LABEL"
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVE_LABEL.Size = New System.Drawing.Size(220, 20)
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVE_LABEL.TabIndex = 5126
        Me.OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVE_LABEL.Text = "Enable mission editor auto save"
        '
        'OPTIONS_EDITOR_MISC_FFB_LABEL
        '
        Me.OPTIONS_EDITOR_MISC_FFB_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_FFB_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_MISC_FFB_LABEL.Location = New System.Drawing.Point(6, 178)
        Me.OPTIONS_EDITOR_MISC_FFB_LABEL.Name = "OPTIONS_EDITOR_MISC_FFB_LABEL"
        Me.OPTIONS_EDITOR_MISC_FFB_LABEL.Size = New System.Drawing.Size(220, 20)
        Me.OPTIONS_EDITOR_MISC_FFB_LABEL.TabIndex = 5125
        Me.OPTIONS_EDITOR_MISC_FFB_LABEL.Text = "Enable input force feedback"
        '
        'OPTIONS_EDITOR_MISC_SYNCINPUTS_LABEL
        '
        Me.OPTIONS_EDITOR_MISC_SYNCINPUTS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_SYNCINPUTS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_MISC_SYNCINPUTS_LABEL.Location = New System.Drawing.Point(6, 153)
        Me.OPTIONS_EDITOR_MISC_SYNCINPUTS_LABEL.Name = "OPTIONS_EDITOR_MISC_SYNCINPUTS_LABEL"
        Me.OPTIONS_EDITOR_MISC_SYNCINPUTS_LABEL.Size = New System.Drawing.Size(220, 20)
        Me.OPTIONS_EDITOR_MISC_SYNCINPUTS_LABEL.TabIndex = 5124
        Me.OPTIONS_EDITOR_MISC_SYNCINPUTS_LABEL.Text = "Enable synchronizing controls"
        '
        'OPTIONS_EDITOR_MISC_COLLECTSTATS_LABEL
        '
        Me.OPTIONS_EDITOR_MISC_COLLECTSTATS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_COLLECTSTATS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_MISC_COLLECTSTATS_LABEL.Location = New System.Drawing.Point(6, 98)
        Me.OPTIONS_EDITOR_MISC_COLLECTSTATS_LABEL.Name = "OPTIONS_EDITOR_MISC_COLLECTSTATS_LABEL"
        Me.OPTIONS_EDITOR_MISC_COLLECTSTATS_LABEL.Size = New System.Drawing.Size(220, 20)
        Me.OPTIONS_EDITOR_MISC_COLLECTSTATS_LABEL.TabIndex = 5123
        Me.OPTIONS_EDITOR_MISC_COLLECTSTATS_LABEL.Text = "Allow DCS to collect statistics"
        '
        'OPTIONS_EDITOR_MISC_AUTOLOGIN_LABEL
        '
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_LABEL.Location = New System.Drawing.Point(6, 22)
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_LABEL.Name = "OPTIONS_EDITOR_MISC_AUTOLOGIN_LABEL"
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_LABEL.Size = New System.Drawing.Size(220, 20)
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_LABEL.TabIndex = 5122
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_LABEL.Text = "Allow auto login on launch"
        '
        'OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR
        '
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.DisabledBorderColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Location = New System.Drawing.Point(250, 260)
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Maximum = 60
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Minimum = 1
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Name = "OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR"
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Size = New System.Drawing.Size(191, 16)
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.TabIndex = 5120
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR, "Autosave Interval in Minutes.")
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Value = 10
        Me.OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH
        '
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.Location = New System.Drawing.Point(250, 232)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.Name = "OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH"
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.TabIndex = 5119
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH, "Enables AutoSave mission in mission editor")
        Me.OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH
        '
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.Location = New System.Drawing.Point(250, 177)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.Name = "OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH"
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.TabIndex = 5113
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH, "Enables Force Feedback for FFB Controllers")
        Me.OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH
        '
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.Location = New System.Drawing.Point(250, 152)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.Name = "OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH"
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.TabIndex = 5112
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH, "Synchronizes your virtual controls with your physical controllers.")
        Me.OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH
        '
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.Location = New System.Drawing.Point(250, 97)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.Name = "OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH"
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.TabIndex = 5110
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH, "Allows DCS to collect statistics,")
        Me.OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH
        '
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.IsDerivedStyle = True
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.Location = New System.Drawing.Point(250, 21)
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.Name = "OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH"
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.Switched = False
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.TabIndex = 5109
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.ThemeAuthor = "Narwin"
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH, "Auto Signs into DCS Auth Server.")
        Me.OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS
        '
        Me.OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS.Location = New System.Drawing.Point(1193, 641)
        Me.OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS.Multiline = True
        Me.OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS.Name = "OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS"
        Me.OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS.Size = New System.Drawing.Size(40, 20)
        Me.OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS.TabIndex = 4775
        Me.OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS.Text = resources.GetString("OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS.Text")
        Me.OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS.Visible = False
        '
        'OPTIONS_PRESET_EDITOR_BOX_B
        '
        Me.OPTIONS_PRESET_EDITOR_BOX_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OPTIONS_PRESET_EDITOR_BOX_B.Enabled = False
        Me.OPTIONS_PRESET_EDITOR_BOX_B.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_PRESET_EDITOR_BOX_B.Location = New System.Drawing.Point(1193, 592)
        Me.OPTIONS_PRESET_EDITOR_BOX_B.Name = "OPTIONS_PRESET_EDITOR_BOX_B"
        Me.OPTIONS_PRESET_EDITOR_BOX_B.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.OPTIONS_PRESET_EDITOR_BOX_B.Size = New System.Drawing.Size(40, 20)
        Me.OPTIONS_PRESET_EDITOR_BOX_B.TabIndex = 8
        Me.OPTIONS_PRESET_EDITOR_BOX_B.Text = ""
        Me.OPTIONS_PRESET_EDITOR_BOX_B.Visible = False
        '
        'OPTIONS_PRESET_EDITOR_BOX_A
        '
        Me.OPTIONS_PRESET_EDITOR_BOX_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OPTIONS_PRESET_EDITOR_BOX_A.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_PRESET_EDITOR_BOX_A.Location = New System.Drawing.Point(1193, 567)
        Me.OPTIONS_PRESET_EDITOR_BOX_A.Name = "OPTIONS_PRESET_EDITOR_BOX_A"
        Me.OPTIONS_PRESET_EDITOR_BOX_A.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.OPTIONS_PRESET_EDITOR_BOX_A.Size = New System.Drawing.Size(40, 20)
        Me.OPTIONS_PRESET_EDITOR_BOX_A.TabIndex = 7
        Me.OPTIONS_PRESET_EDITOR_BOX_A.Text = ""
        Me.OPTIONS_PRESET_EDITOR_BOX_A.Visible = False
        '
        'OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART
        '
        Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.BorderlineColor = System.Drawing.Color.Transparent
        ChartArea1.AlignmentOrientation = System.Windows.Forms.DataVisualization.Charting.AreaAlignmentOrientations.All
        ChartArea1.Area3DStyle.Enable3D = True
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX2.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.ArrowStyle = System.Windows.Forms.DataVisualization.Charting.AxisArrowStyle.Triangle
        ChartArea1.AxisY.IsLabelAutoFit = False
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.Maximum = 100.0R
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY2.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.BackColor = System.Drawing.Color.Silver
        ChartArea1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.Center
        ChartArea1.BorderColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "ChartArea1"
        Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas.Add(ChartArea1)
        Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.IsSoftShadows = False
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends.Add(Legend1)
        Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Location = New System.Drawing.Point(874, 203)
        Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Name = "OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series1.CustomProperties = "AreaDrawingStyle=Polygon"
        Series1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.LabelBackColor = System.Drawing.Color.Transparent
        Series1.LabelBorderColor = System.Drawing.Color.Transparent
        Series1.Legend = "Legend1"
        Series1.Name = "Preset"
        Series1.Points.Add(DataPoint1)
        Series1.Points.Add(DataPoint2)
        Series1.Points.Add(DataPoint3)
        Series1.Points.Add(DataPoint4)
        Series1.Points.Add(DataPoint5)
        Series1.Points.Add(DataPoint6)
        Series1.Points.Add(DataPoint7)
        Series1.SmartLabelStyle.AllowOutsidePlotArea = System.Windows.Forms.DataVisualization.Charting.LabelOutsidePlotAreaStyle.Yes
        Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series.Add(Series1)
        Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Size = New System.Drawing.Size(325, 325)
        Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.TabIndex = 5080
        Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.TabStop = False
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART, "Hardware Demand Estimation")
        '
        'TAB_CONTROL_MAIN_SERVER_SETTINGS
        '
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SAVE_STATS)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_LOAD_STATS)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_IMPORT_TEXTBOX)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_PRESET_CONTROL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_MODES)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_ADDITIONAL_OPTIONS)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERVER_INFORMATION)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_WEBGUI)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_VR_RENDERING)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_3D_RENDER)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_STANDARD_MODE)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_PLY_TAKEOFF)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_PLY_CRASH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_PLY_KILL)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_EVENT_PLY_EJECT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_EVENT_PLY_ROLE)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_EVENT_PLY_CONNECT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_SERVER_PORT)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_SERVER_PASSWORD)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_SERVER_DESC)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_SERVER_NAME)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_SERVER_MAXPLYRS)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_SERVER_MAXPING)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.PANELTEXTBOX_SERVER_CUSTWRITEFOLDER)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_MSNSHFL_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_RESUME_MODE_COMBOBOX)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_POOL_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_EVENT_CON_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_STTINGS_SERV_PUBL_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_RADIO_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_TRIAL_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_PURECL_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_PUREMD_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_PURESC_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_VOICE_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_LIVERY_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_MSNLOOP_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH)
        Me.TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls.Add(Me.SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH)
    End Sub

End Class
