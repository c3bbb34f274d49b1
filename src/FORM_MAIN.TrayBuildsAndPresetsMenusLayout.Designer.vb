Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart90()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.HOME_TV_LAUNCH.TabIndex = 1024
        Me.HOME_TV_LAUNCH.Text = "Tacview"
        Me.HOME_TV_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_TV_LAUNCH, "Launches Tacview")
        Me.HOME_TV_LAUNCH.UseVisualStyleBackColor = True
        '
        'HOME_SRS_LAUNCH
        '
        Me.HOME_SRS_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SRS_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SRS_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SRS_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_SRS_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_SRS_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_SRS_LAUNCH.Location = New System.Drawing.Point(1, 242)
        Me.HOME_SRS_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_SRS_LAUNCH.Name = "HOME_SRS_LAUNCH"
        Me.HOME_SRS_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_SRS_LAUNCH.TabIndex = 1025
        Me.HOME_SRS_LAUNCH.Text = "S.R.S."
        Me.HOME_SRS_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SRS_LAUNCH, "Launches S.R.S.")
        Me.HOME_SRS_LAUNCH.UseVisualStyleBackColor = True
        '
        'HOME_TS_LAUNCH
        '
        Me.HOME_TS_LAUNCH.BackColor = System.Drawing.Color.White
        Me.HOME_TS_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_TS_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_TS_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_TS_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_TS_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_TS_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_TS_LAUNCH.Location = New System.Drawing.Point(1, 272)
        Me.HOME_TS_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_TS_LAUNCH.Name = "HOME_TS_LAUNCH"
        Me.HOME_TS_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_TS_LAUNCH.TabIndex = 1026
        Me.HOME_TS_LAUNCH.Text = "Team Speak"
        Me.HOME_TS_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_TS_LAUNCH, "Launches Team Speak")
        Me.HOME_TS_LAUNCH.UseVisualStyleBackColor = False
        '
        'HOME_C01_LAUNCH
        '
        Me.HOME_C01_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_C01_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_C01_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_C01_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_C01_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_C01_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_C01_LAUNCH.Location = New System.Drawing.Point(1, 302)
        Me.HOME_C01_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_C01_LAUNCH.Name = "HOME_C01_LAUNCH"
        Me.HOME_C01_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_C01_LAUNCH.TabIndex = 1027
        Me.HOME_C01_LAUNCH.Text = "Custom App #1"
        Me.HOME_C01_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_C01_LAUNCH, "Launches Custom App #1")
        Me.HOME_C01_LAUNCH.UseVisualStyleBackColor = True
        '
        'HOME_C02_LAUNCH
        '
        Me.HOME_C02_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_C02_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_C02_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_C02_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_C02_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_C02_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_C02_LAUNCH.Location = New System.Drawing.Point(1, 332)
        Me.HOME_C02_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_C02_LAUNCH.Name = "HOME_C02_LAUNCH"
        Me.HOME_C02_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_C02_LAUNCH.TabIndex = 1028
        Me.HOME_C02_LAUNCH.Text = "Custom App #2"
        Me.HOME_C02_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_C02_LAUNCH, "Launches Custom App #2")
        Me.HOME_C02_LAUNCH.UseVisualStyleBackColor = True
        '
        'HOME_C03_LAUNCH
        '
        Me.HOME_C03_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_C03_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_C03_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_C03_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_C03_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_C03_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_C03_LAUNCH.Location = New System.Drawing.Point(1, 362)
        Me.HOME_C03_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_C03_LAUNCH.Name = "HOME_C03_LAUNCH"
        Me.HOME_C03_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_C03_LAUNCH.TabIndex = 1029
        Me.HOME_C03_LAUNCH.Text = "Custom App #3"
        Me.HOME_C03_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_C03_LAUNCH, "Launches Custom App #3")
        Me.HOME_C03_LAUNCH.UseVisualStyleBackColor = True
        '
        'HOME_C04_LAUNCH
        '
        Me.HOME_C04_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_C04_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_C04_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_C04_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_C04_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_C04_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_C04_LAUNCH.Location = New System.Drawing.Point(1, 392)
        Me.HOME_C04_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_C04_LAUNCH.Name = "HOME_C04_LAUNCH"
        Me.HOME_C04_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_C04_LAUNCH.TabIndex = 1030
        Me.HOME_C04_LAUNCH.Text = "Custom App #4"
        Me.HOME_C04_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_C04_LAUNCH, "Launches Custom App #4")
        Me.HOME_C04_LAUNCH.UseVisualStyleBackColor = True
        '
        'HOME_C05_LAUNCH
        '
        Me.HOME_C05_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_C05_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_C05_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_C05_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_C05_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_C05_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_C05_LAUNCH.Location = New System.Drawing.Point(1, 422)
        Me.HOME_C05_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_C05_LAUNCH.Name = "HOME_C05_LAUNCH"
        Me.HOME_C05_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_C05_LAUNCH.TabIndex = 1031
        Me.HOME_C05_LAUNCH.Text = "Custom App #5"
        Me.HOME_C05_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_C05_LAUNCH, "Launches Custom App #5")
        Me.HOME_C05_LAUNCH.UseVisualStyleBackColor = True
        '
        'UPDATE_ALL_SETTINGS_MENU_SLOT12
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT12.DropDown = Me.UPDATE_ALL_SLOT_MENU
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT12.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT12.Name = "UPDATE_ALL_SETTINGS_MENU_SLOT12"
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT12.Size = New System.Drawing.Size(230, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT12.Text = "UPDATE ALL - SLOT 12"
        '
        'UPDATE_ALL_SLOT_MENU
        '
        Me.UPDATE_ALL_SLOT_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.UPDATE_ALL_SLOT_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UPDATE_ALL_SLOT_MENU_HEADER, Me.UPDATE_ALL_SLOT_MENU_SEPARATOR_00, Me.UPDATE_ALL_SLOT_MENU_SLOT01, Me.UPDATE_ALL_SLOT_MENU_SLOT02, Me.UPDATE_ALL_SLOT_MENU_SLOT03, Me.UPDATE_ALL_SLOT_MENU_SLOT04, Me.UPDATE_ALL_SLOT_MENU_SLOT05, Me.UPDATE_ALL_SLOT_MENU_SLOT06, Me.UPDATE_ALL_SLOT_MENU_SLOT07, Me.UPDATE_ALL_SLOT_MENU_SLOT08, Me.UPDATE_ALL_SLOT_MENU_SLOT09, Me.UPDATE_ALL_SLOT_MENU_SLOT10, Me.UPDATE_ALL_SLOT_MENU_SLOT11, Me.UPDATE_ALL_SLOT_MENU_SLOT12, Me.UPDATE_ALL_SLOT_MENU_SEPARATOR_01, Me.UPDATE_ALL_SLOT_MENU_SLOT_CLEAR})
        Me.UPDATE_ALL_SLOT_MENU.Name = "ContextMenuStrip_BUILDS"
        Me.UPDATE_ALL_SLOT_MENU.OwnerItem = Me.UPDATE_ALL_SETTINGS_MENU_SLOT06
        Me.UPDATE_ALL_SLOT_MENU.Size = New System.Drawing.Size(212, 324)
        '
        'UPDATE_ALL_SLOT_MENU_HEADER
        '
        Me.UPDATE_ALL_SLOT_MENU_HEADER.Enabled = False
        Me.UPDATE_ALL_SLOT_MENU_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UPDATE_ALL_SLOT_MENU_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_HEADER.Name = "UPDATE_ALL_SLOT_MENU_HEADER"
        Me.UPDATE_ALL_SLOT_MENU_HEADER.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_HEADER.Text = "Select A Build:"
        '
        'UPDATE_ALL_SLOT_MENU_SEPARATOR_00
        '
        Me.UPDATE_ALL_SLOT_MENU_SEPARATOR_00.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SEPARATOR_00.Name = "UPDATE_ALL_SLOT_MENU_SEPARATOR_00"
        Me.UPDATE_ALL_SLOT_MENU_SEPARATOR_00.Size = New System.Drawing.Size(208, 6)
        '
        'UPDATE_ALL_SLOT_MENU_SLOT01
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT01.Name = "UPDATE_ALL_SLOT_MENU_SLOT01"
        Me.UPDATE_ALL_SLOT_MENU_SLOT01.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT01.Text = "SLOT 01 - UPDATE ALL"
        '
        'UPDATE_ALL_SLOT_MENU_SLOT02
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT02.Name = "UPDATE_ALL_SLOT_MENU_SLOT02"
        Me.UPDATE_ALL_SLOT_MENU_SLOT02.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT02.Text = "SLOT 02 - UPDATE ALL"
        '
        'UPDATE_ALL_SLOT_MENU_SLOT03
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT03.Name = "UPDATE_ALL_SLOT_MENU_SLOT03"
        Me.UPDATE_ALL_SLOT_MENU_SLOT03.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT03.Text = "SLOT 03 - UPDATE ALL"
        '
        'UPDATE_ALL_SLOT_MENU_SLOT04
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT04.Name = "UPDATE_ALL_SLOT_MENU_SLOT04"
        Me.UPDATE_ALL_SLOT_MENU_SLOT04.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT04.Text = "SLOT 04 - UPDATE ALL"
        '
        'UPDATE_ALL_SLOT_MENU_SLOT05
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT05.Name = "UPDATE_ALL_SLOT_MENU_SLOT05"
        Me.UPDATE_ALL_SLOT_MENU_SLOT05.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT05.Text = "SLOT 05 - UPDATE ALL"
        '
        'UPDATE_ALL_SLOT_MENU_SLOT06
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT06.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT06.Name = "UPDATE_ALL_SLOT_MENU_SLOT06"
        Me.UPDATE_ALL_SLOT_MENU_SLOT06.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT06.Text = "SLOT 06 - UPDATE ALL"
        '
        'UPDATE_ALL_SLOT_MENU_SLOT07
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT07.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT07.Name = "UPDATE_ALL_SLOT_MENU_SLOT07"
        Me.UPDATE_ALL_SLOT_MENU_SLOT07.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT07.Text = "SLOT 07 - UPDATE ALL"
        '
        'UPDATE_ALL_SLOT_MENU_SLOT08
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT08.Name = "UPDATE_ALL_SLOT_MENU_SLOT08"
        Me.UPDATE_ALL_SLOT_MENU_SLOT08.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT08.Text = "SLOT 08 - UPDATE ALL"
        '
        'UPDATE_ALL_SLOT_MENU_SLOT09
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT09.Name = "UPDATE_ALL_SLOT_MENU_SLOT09"
        Me.UPDATE_ALL_SLOT_MENU_SLOT09.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT09.Text = "SLOT 09 - UPDATE ALL"
        '
        'UPDATE_ALL_SLOT_MENU_SLOT10
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT10.Name = "UPDATE_ALL_SLOT_MENU_SLOT10"
        Me.UPDATE_ALL_SLOT_MENU_SLOT10.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT10.Text = "SLOT 10 - UPDATE ALL"
        '
        'UPDATE_ALL_SLOT_MENU_SLOT11
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT11.Name = "UPDATE_ALL_SLOT_MENU_SLOT11"
        Me.UPDATE_ALL_SLOT_MENU_SLOT11.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT11.Text = "SLOT 11 - UPDATE ALL"
        '
        'UPDATE_ALL_SLOT_MENU_SLOT12
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT12.Name = "UPDATE_ALL_SLOT_MENU_SLOT12"
        Me.UPDATE_ALL_SLOT_MENU_SLOT12.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT12.Text = "SLOT 12 - UPDATE ALL"
        '
        'UPDATE_ALL_SLOT_MENU_SEPARATOR_01
        '
        Me.UPDATE_ALL_SLOT_MENU_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SEPARATOR_01.Name = "UPDATE_ALL_SLOT_MENU_SEPARATOR_01"
        Me.UPDATE_ALL_SLOT_MENU_SEPARATOR_01.Size = New System.Drawing.Size(208, 6)
        '
        'UPDATE_ALL_SLOT_MENU_SLOT_CLEAR
        '
        Me.UPDATE_ALL_SLOT_MENU_SLOT_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SLOT_MENU_SLOT_CLEAR.Name = "UPDATE_ALL_SLOT_MENU_SLOT_CLEAR"
        Me.UPDATE_ALL_SLOT_MENU_SLOT_CLEAR.Size = New System.Drawing.Size(211, 22)
        Me.UPDATE_ALL_SLOT_MENU_SLOT_CLEAR.Text = "Clear Selected Slot Setting"
        '
        'UPDATE_ALL_SETTINGS_MENU_SLOT07
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT07.DropDown = Me.UPDATE_ALL_SLOT_MENU
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT07.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT07.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT07.Name = "UPDATE_ALL_SETTINGS_MENU_SLOT07"
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT07.Size = New System.Drawing.Size(230, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT07.Text = "UPDATE ALL - SLOT 07"
        '
        'UPDATE_ALL_SETTINGS_MENU_SLOT08
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT08.DropDown = Me.UPDATE_ALL_SLOT_MENU
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT08.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT08.Name = "UPDATE_ALL_SETTINGS_MENU_SLOT08"
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT08.Size = New System.Drawing.Size(230, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT08.Text = "UPDATE ALL - SLOT 08"
        '
        'UPDATE_ALL_SETTINGS_MENU_SLOT09
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT09.DropDown = Me.UPDATE_ALL_SLOT_MENU
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT09.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT09.Name = "UPDATE_ALL_SETTINGS_MENU_SLOT09"
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT09.Size = New System.Drawing.Size(230, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT09.Text = "UPDATE ALL - SLOT 09"
        '
        'UPDATE_ALL_SETTINGS_MENU_SLOT10
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT10.DropDown = Me.UPDATE_ALL_SLOT_MENU
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT10.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT10.Name = "UPDATE_ALL_SETTINGS_MENU_SLOT10"
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT10.Size = New System.Drawing.Size(230, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT10.Text = "UPDATE ALL - SLOT 10"
        '
        'UPDATE_ALL_SETTINGS_MENU_SLOT11
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT11.DropDown = Me.UPDATE_ALL_SLOT_MENU
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT11.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT11.Name = "UPDATE_ALL_SETTINGS_MENU_SLOT11"
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT11.Size = New System.Drawing.Size(230, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT11.Text = "UPDATE ALL - SLOT 11"
        '
        'UPDATE_ALL_SETTINGS_MENU_SLOT01
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT01.DropDown = Me.UPDATE_ALL_SLOT_MENU
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT01.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT01.Name = "UPDATE_ALL_SETTINGS_MENU_SLOT01"
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT01.Size = New System.Drawing.Size(230, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT01.Text = "UPDATE ALL - SLOT 01"
        '
        'UPDATE_ALL_SETTINGS_MENU_SLOT02
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT02.DropDown = Me.UPDATE_ALL_SLOT_MENU
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT02.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT02.Name = "UPDATE_ALL_SETTINGS_MENU_SLOT02"
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT02.Size = New System.Drawing.Size(230, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT02.Text = "UPDATE ALL - SLOT 02"
        '
        'UPDATE_ALL_SETTINGS_MENU_SLOT03
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT03.DropDown = Me.UPDATE_ALL_SLOT_MENU
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT03.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT03.Name = "UPDATE_ALL_SETTINGS_MENU_SLOT03"
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT03.Size = New System.Drawing.Size(230, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT03.Text = "UPDATE ALL - SLOT 03"
        '
        'UPDATE_ALL_SETTINGS_MENU_SLOT04
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT04.DropDown = Me.UPDATE_ALL_SLOT_MENU
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT04.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT04.Name = "UPDATE_ALL_SETTINGS_MENU_SLOT04"
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT04.Size = New System.Drawing.Size(230, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT04.Text = "UPDATE ALL - SLOT 04"
        '
        'UPDATE_ALL_SETTINGS_MENU_SLOT05
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT05.DropDown = Me.UPDATE_ALL_SLOT_MENU
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT05.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT05.Name = "UPDATE_ALL_SETTINGS_MENU_SLOT05"
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT05.Size = New System.Drawing.Size(230, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT05.Text = "UPDATE ALL - SLOT 05"
        '
        'UPDATE_ALL_SETTINGS_MENU_SLOT06
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT06.DropDown = Me.UPDATE_ALL_SLOT_MENU
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT06.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT06.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT06.Name = "UPDATE_ALL_SETTINGS_MENU_SLOT06"
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT06.Size = New System.Drawing.Size(230, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_SLOT06.Text = "UPDATE ALL - SLOT 06"
        '
        'NOTIFY_ICON_MAIN
        '
        Me.NOTIFY_ICON_MAIN.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NOTIFY_ICON_MAIN.ContextMenuStrip = Me.MAIN_SYSTEM_TRAY_MENU
        Me.NOTIFY_ICON_MAIN.Icon = CType(resources.GetObject("NOTIFY_ICON_MAIN.Icon"), System.Drawing.Icon)
        Me.NOTIFY_ICON_MAIN.Text = "DCS Updater / Launcher GUI Utility v2.0 By TELDEVIK"
        Me.NOTIFY_ICON_MAIN.Visible = True
        '
        'MAIN_SYSTEM_TRAY_MENU
        '
        Me.MAIN_SYSTEM_TRAY_MENU.BackgroundImage = My.Resources.Resources.SYSTEM_TRAY_BACKGROUND
        Me.MAIN_SYSTEM_TRAY_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.MAIN_SYSTEM_TRAY_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SYSTEM_TRAY_APP_VERSION, Me.SYSTEM_TRAY_APP_BUILD, Me.SYSTEM_TRAY_APP_SEPARATOR_00, Me.SYSTEM_TRAY_SIM_STATUS, Me.SYSTEM_TRAY_APP_SEPARATOR_01, Me.SYSTEM_TRAY_SELECTED_BUILD, Me.SYSTEM_TRAY_SELECTED_BUILD_VERSION, Me.SYSTEM_TRAY_APP_SEPARATOR_02, Me.SYSTEM_TRAY_SELECTED_PRESET, Me.SYSTEM_TRAY_SELECTED_PRESET_INFO, Me.SYSTEM_TRAY_APP_SEPARATOR_03, Me.SYSTEM_TRAY_SELECT_BUILD, Me.SYSTEM_TRAY_SELECT_PRESET, Me.SYSTEM_TRAY_PRESET_EDITOR, Me.SYSTEM_TRAY_APP_SEPARATOR_04, Me.SYSTEM_TRAY_LAUNCH_SIM, Me.SYSTEM_TRAY_MODELVIEWER, Me.SYSTEM_TRAY_MULTITHREAD_MODE, Me.SYSTEM_TRAY_EXTERNAL_APPS, Me.SYSTEM_TRAY_APP_SEPARATOR_05, Me.SYSTEM_TRAY_DEDICATED_SERVER_MODE, Me.SYSTEM_TRAY_DEDICATED_SERVER_GUI, Me.SYSTEM_TRAY_DEDICATED_SERVER_SETTINGS, Me.SYSTEM_TRAY_APP_SEPARATOR_06, Me.SYSTEM_TRAY_UPDATER_UPDATE, Me.SYSTEM_TRAY_UPDATER_REPAIR, Me.SYSTEM_TRAY_UPDATER_CLEAN, Me.SYSTEM_TRAY_UPDATER_UPDATEALL, Me.SYSTEM_TRAY_UPDATER_SETTINGS, Me.SYSTEM_TRAY_APP_SEPARATOR_07, Me.SYSTEM_TRAY_SIM_PROCESSES, Me.SYSTEM_TRAY_MDV_PROCESSES, Me.SYSTEM_TRAY_SRV_PROCESSES, Me.SYSTEM_TRAY_UPD_PROCESSES, Me.SYSTEM_TRAY_APP_SEPARATOR_08, Me.SYSTEM_TRAY_USR_PROFILE, Me.SYSTEM_TRAY_APP_RESTORE, Me.SYSTEM_TRAY_APP_NOTIFICATION, Me.SYSTEM_TRAY_APP_UI, Me.SYSTEM_TRAY_APP_TRAYONLY, Me.SYSTEM_TRAY_APP_SEPARATOR_09, Me.SYSTEM_TRAY_APP_UPDATE, Me.SYSTEM_TRAY_APP_RESTART, Me.SYSTEM_TRAY_APP_QUIT})
        Me.MAIN_SYSTEM_TRAY_MENU.Name = "ContextMenuStrip_MAIN_SYS_TRAY"
        Me.MAIN_SYSTEM_TRAY_MENU.Size = New System.Drawing.Size(305, 812)
        '
        'SYSTEM_TRAY_APP_VERSION
        '
        Me.SYSTEM_TRAY_APP_VERSION.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SYSTEM_TRAY_APP_VERSION.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_VERSION.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.SYSTEM_TRAY_APP_VERSION.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SYSTEM_TRAY_APP_VERSION.Name = "SYSTEM_TRAY_APP_VERSION"
        Me.SYSTEM_TRAY_APP_VERSION.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_APP_VERSION.Text = "SYSTEM_TRAY_APP_VERSION"
        '
        'SYSTEM_TRAY_APP_BUILD
        '
        Me.SYSTEM_TRAY_APP_BUILD.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SYSTEM_TRAY_APP_BUILD.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_BUILD.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.SYSTEM_TRAY_APP_BUILD.Name = "SYSTEM_TRAY_APP_BUILD"
        Me.SYSTEM_TRAY_APP_BUILD.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_APP_BUILD.Text = "SYSTEM_TRAY_APP_BUILD"
        '
        'SYSTEM_TRAY_APP_SEPARATOR_00
        '
        Me.SYSTEM_TRAY_APP_SEPARATOR_00.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_SEPARATOR_00.Name = "SYSTEM_TRAY_APP_SEPARATOR_00"
        Me.SYSTEM_TRAY_APP_SEPARATOR_00.Size = New System.Drawing.Size(301, 6)
        '
        'SYSTEM_TRAY_SIM_STATUS
        '
        Me.SYSTEM_TRAY_SIM_STATUS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_SIM_STATUS.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.SYSTEM_TRAY_SIM_STATUS.Name = "SYSTEM_TRAY_SIM_STATUS"
        Me.SYSTEM_TRAY_SIM_STATUS.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_SIM_STATUS.Text = "SYSTEM_TRAY_SIM_STATUS"
        '
        'SYSTEM_TRAY_APP_SEPARATOR_01
        '
        Me.SYSTEM_TRAY_APP_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_SEPARATOR_01.Name = "SYSTEM_TRAY_APP_SEPARATOR_01"
        Me.SYSTEM_TRAY_APP_SEPARATOR_01.Size = New System.Drawing.Size(301, 6)
        '
        'SYSTEM_TRAY_SELECTED_BUILD
        '
        Me.SYSTEM_TRAY_SELECTED_BUILD.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_SELECTED_BUILD.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.SYSTEM_TRAY_SELECTED_BUILD.Name = "SYSTEM_TRAY_SELECTED_BUILD"
        Me.SYSTEM_TRAY_SELECTED_BUILD.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_SELECTED_BUILD.Text = "SYSTEM_TRAY_SELECTED_BUILD"
        '
        'SYSTEM_TRAY_SELECTED_BUILD_VERSION
        '
        Me.SYSTEM_TRAY_SELECTED_BUILD_VERSION.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_SELECTED_BUILD_VERSION.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.SYSTEM_TRAY_SELECTED_BUILD_VERSION.Name = "SYSTEM_TRAY_SELECTED_BUILD_VERSION"
        Me.SYSTEM_TRAY_SELECTED_BUILD_VERSION.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_SELECTED_BUILD_VERSION.Text = "SYSTEM_TRAY_SELECTED_BUILD_VERSION"
        '
        'SYSTEM_TRAY_APP_SEPARATOR_02
        '
        Me.SYSTEM_TRAY_APP_SEPARATOR_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_SEPARATOR_02.Name = "SYSTEM_TRAY_APP_SEPARATOR_02"
        Me.SYSTEM_TRAY_APP_SEPARATOR_02.Size = New System.Drawing.Size(301, 6)
        '
        'SYSTEM_TRAY_SELECTED_PRESET
        '
        Me.SYSTEM_TRAY_SELECTED_PRESET.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_SELECTED_PRESET.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.SYSTEM_TRAY_SELECTED_PRESET.Name = "SYSTEM_TRAY_SELECTED_PRESET"
        Me.SYSTEM_TRAY_SELECTED_PRESET.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_SELECTED_PRESET.Text = "SYSTEM_TRAY_SELECTED_PRESET"
        '
        'SYSTEM_TRAY_SELECTED_PRESET_INFO
        '
        Me.SYSTEM_TRAY_SELECTED_PRESET_INFO.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_SELECTED_PRESET_INFO.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.SYSTEM_TRAY_SELECTED_PRESET_INFO.Name = "SYSTEM_TRAY_SELECTED_PRESET_INFO"
        Me.SYSTEM_TRAY_SELECTED_PRESET_INFO.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_SELECTED_PRESET_INFO.Text = "SYSTEM_TRAY_SELECTED_PRESET_INFO"
        '
        'SYSTEM_TRAY_APP_SEPARATOR_03
        '
        Me.SYSTEM_TRAY_APP_SEPARATOR_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_SEPARATOR_03.Name = "SYSTEM_TRAY_APP_SEPARATOR_03"
        Me.SYSTEM_TRAY_APP_SEPARATOR_03.Size = New System.Drawing.Size(301, 6)
        '
        'SYSTEM_TRAY_SELECT_BUILD
        '
        Me.SYSTEM_TRAY_SELECT_BUILD.DropDown = Me.BUILDS_MENU
        Me.SYSTEM_TRAY_SELECT_BUILD.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_SELECT_BUILD.Image = My.Resources.Resources.ICON_SYSTRAY_BUILDS
        Me.SYSTEM_TRAY_SELECT_BUILD.Name = "SYSTEM_TRAY_SELECT_BUILD"
        Me.SYSTEM_TRAY_SELECT_BUILD.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_SELECT_BUILD.Text = "SELECT A BUILD"
        '
        'BUILDS_MENU
        '
        Me.BUILDS_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BUILDS_MENU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILDS_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BUILDS_MENU_HEADER, Me.BUILDS_MENU_SEPARATOR_00, Me.BUILDS_MENU_CLIENT_SLOTS, Me.BUILDS_MENU_SLOT_01, Me.BUILDS_MENU_SLOT_02, Me.BUILDS_MENU_SLOT_03, Me.BUILDS_MENU_SLOT_04, Me.BUILDS_MENU_SLOT_05, Me.BUILDS_MENU_SLOT_06, Me.BUILDS_MENU_SEPARATOR_01, Me.BUILDS_MENU_SERVER_SLOTS, Me.BUILDS_MENU_SLOT_07, Me.BUILDS_MENU_SLOT_08, Me.BUILDS_MENU_SLOT_09, Me.BUILDS_MENU_SLOT_10, Me.BUILDS_MENU_SLOT_11, Me.BUILDS_MENU_SLOT_12, Me.BUILDS_MENU_SEPARATOR_02, Me.BUILDS_MENU_RESCAN})
        Me.BUILDS_MENU.Name = "ContextMenuStrip_BUILDS"
        Me.BUILDS_MENU.OwnerItem = Me.SYSTEM_TRAY_SELECT_BUILD
        Me.BUILDS_MENU.Size = New System.Drawing.Size(255, 406)
        '
        'BUILDS_MENU_HEADER
        '
        Me.BUILDS_MENU_HEADER.Enabled = False
        Me.BUILDS_MENU_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUILDS_MENU_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_BUILDS
        Me.BUILDS_MENU_HEADER.Name = "BUILDS_MENU_HEADER"
        Me.BUILDS_MENU_HEADER.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_HEADER.Text = "Select A Build:"
        '
        'BUILDS_MENU_SEPARATOR_00
        '
        Me.BUILDS_MENU_SEPARATOR_00.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SEPARATOR_00.Name = "BUILDS_MENU_SEPARATOR_00"
        Me.BUILDS_MENU_SEPARATOR_00.Size = New System.Drawing.Size(251, 6)
        '
        'BUILDS_MENU_CLIENT_SLOTS
        '
        Me.BUILDS_MENU_CLIENT_SLOTS.Enabled = False
        Me.BUILDS_MENU_CLIENT_SLOTS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUILDS_MENU_CLIENT_SLOTS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_CLIENT_SLOTS.Image = My.Resources.Resources.ICON_SYSTRAY_MODELVWR
        Me.BUILDS_MENU_CLIENT_SLOTS.Name = "BUILDS_MENU_CLIENT_SLOTS"
        Me.BUILDS_MENU_CLIENT_SLOTS.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_CLIENT_SLOTS.Text = "Detected Client Builds:"
        '
        'BUILDS_MENU_SLOT_01
        '
        Me.BUILDS_MENU_SLOT_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SLOT_01.Name = "BUILDS_MENU_SLOT_01"
        Me.BUILDS_MENU_SLOT_01.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SLOT_01.Text = "SLOT 1 - SIM BUILD"
        '
        'BUILDS_MENU_SLOT_02
        '
        Me.BUILDS_MENU_SLOT_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SLOT_02.Name = "BUILDS_MENU_SLOT_02"
        Me.BUILDS_MENU_SLOT_02.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SLOT_02.Text = "SLOT 2 - SIM BUILD"
        '
        'BUILDS_MENU_SLOT_03
        '
        Me.BUILDS_MENU_SLOT_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SLOT_03.Name = "BUILDS_MENU_SLOT_03"
        Me.BUILDS_MENU_SLOT_03.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SLOT_03.Text = "SLOT 3 - SIM BUILD"
        '
        'BUILDS_MENU_SLOT_04
        '
        Me.BUILDS_MENU_SLOT_04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SLOT_04.Name = "BUILDS_MENU_SLOT_04"
        Me.BUILDS_MENU_SLOT_04.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SLOT_04.Text = "SLOT 4 - SIM BUILD"
        '
        'BUILDS_MENU_SLOT_05
        '
        Me.BUILDS_MENU_SLOT_05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SLOT_05.Name = "BUILDS_MENU_SLOT_05"
        Me.BUILDS_MENU_SLOT_05.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SLOT_05.Text = "SLOT 5 - SIM BUILD"
        '
        'BUILDS_MENU_SLOT_06
        '
        Me.BUILDS_MENU_SLOT_06.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SLOT_06.Name = "BUILDS_MENU_SLOT_06"
        Me.BUILDS_MENU_SLOT_06.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SLOT_06.Text = "SLOT 6 - SIM BUILD"
        '
        'BUILDS_MENU_SEPARATOR_01
        '
        Me.BUILDS_MENU_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SEPARATOR_01.Name = "BUILDS_MENU_SEPARATOR_01"
        Me.BUILDS_MENU_SEPARATOR_01.Size = New System.Drawing.Size(251, 6)
        '
        'BUILDS_MENU_SERVER_SLOTS
        '
        Me.BUILDS_MENU_SERVER_SLOTS.Enabled = False
        Me.BUILDS_MENU_SERVER_SLOTS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUILDS_MENU_SERVER_SLOTS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SERVER_SLOTS.Name = "BUILDS_MENU_SERVER_SLOTS"
        Me.BUILDS_MENU_SERVER_SLOTS.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SERVER_SLOTS.Text = "Detected Server Builds:"
        '
        'BUILDS_MENU_SLOT_07
        '
        Me.BUILDS_MENU_SLOT_07.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SLOT_07.Name = "BUILDS_MENU_SLOT_07"
        Me.BUILDS_MENU_SLOT_07.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SLOT_07.Text = "SERVER SLOT 1 - SIM BUILD"
        '
        'BUILDS_MENU_SLOT_08
        '
        Me.BUILDS_MENU_SLOT_08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SLOT_08.Name = "BUILDS_MENU_SLOT_08"
        Me.BUILDS_MENU_SLOT_08.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SLOT_08.Text = "SERVER SLOT 2 - SIM BUILD"
        '
        'BUILDS_MENU_SLOT_09
        '
        Me.BUILDS_MENU_SLOT_09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SLOT_09.Name = "BUILDS_MENU_SLOT_09"
        Me.BUILDS_MENU_SLOT_09.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SLOT_09.Text = "SERVER SLOT 3 - SIM BUILD"
        '
        'BUILDS_MENU_SLOT_10
        '
        Me.BUILDS_MENU_SLOT_10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SLOT_10.Name = "BUILDS_MENU_SLOT_10"
        Me.BUILDS_MENU_SLOT_10.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SLOT_10.Text = "SERVER SLOT 4 - SIM BUILD"
        '
        'BUILDS_MENU_SLOT_11
        '
        Me.BUILDS_MENU_SLOT_11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SLOT_11.Name = "BUILDS_MENU_SLOT_11"
        Me.BUILDS_MENU_SLOT_11.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SLOT_11.Text = "SERVER SLOT 5 - SIM BUILD"
        '
        'BUILDS_MENU_SLOT_12
        '
        Me.BUILDS_MENU_SLOT_12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_SLOT_12.Name = "BUILDS_MENU_SLOT_12"
        Me.BUILDS_MENU_SLOT_12.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_SLOT_12.Text = "SERVER SLOT 6 - SIM BUILD"
        '
        'BUILDS_MENU_SEPARATOR_02
        '
        Me.BUILDS_MENU_SEPARATOR_02.Name = "BUILDS_MENU_SEPARATOR_02"
        Me.BUILDS_MENU_SEPARATOR_02.Size = New System.Drawing.Size(251, 6)
        '
        'BUILDS_MENU_RESCAN
        '
        Me.BUILDS_MENU_RESCAN.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BUILDS_MENU_RESCAN.Image = My.Resources.Resources.ICON_SYSTRAY_RESTART
        Me.BUILDS_MENU_RESCAN.Name = "BUILDS_MENU_RESCAN"
        Me.BUILDS_MENU_RESCAN.Size = New System.Drawing.Size(254, 24)
        Me.BUILDS_MENU_RESCAN.Text = "Rescan All Builds and Folders"
        '
        'SYSTEM_TRAY_SELECT_PRESET
        '
        Me.SYSTEM_TRAY_SELECT_PRESET.DropDown = Me.PRESETS_MENU
        Me.SYSTEM_TRAY_SELECT_PRESET.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_SELECT_PRESET.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.SYSTEM_TRAY_SELECT_PRESET.Name = "SYSTEM_TRAY_SELECT_PRESET"
        Me.SYSTEM_TRAY_SELECT_PRESET.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_SELECT_PRESET.Text = "SELECT A PRESET"
        '
        'PRESETS_MENU
        '
        Me.PRESETS_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PRESETS_MENU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.PRESETS_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PRESETS_MENU_HEADER, Me.PRESETS_MENU_SEPARATOR_00, Me.PRESETS_MENU_PRESET_DEF, Me.PRESETS_MENU_SEPARATOR_01, Me.PRESETS_MENU_PRESET_VR, Me.PRESETS_MENU_SEPARATOR_02, Me.PRESETS_MENU_PRESET_01, Me.PRESETS_MENU_PRESET_02, Me.PRESETS_MENU_PRESET_03, Me.PRESETS_MENU_PRESET_04, Me.PRESETS_MENU_PRESET_05, Me.PRESETS_MENU_SEPARATOR_03, Me.PRESETS_MENU_RESCAN})
        Me.PRESETS_MENU.Name = "ContextMenuStrip_PRESETS"
        Me.PRESETS_MENU.OwnerItem = Me.SYSTEM_TRAY_SELECT_PRESET
        Me.PRESETS_MENU.Size = New System.Drawing.Size(284, 244)
        '
        'PRESETS_MENU_HEADER
        '
        Me.PRESETS_MENU_HEADER.Enabled = False
        Me.PRESETS_MENU_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESETS_MENU_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PRESETS_MENU_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.PRESETS_MENU_HEADER.Name = "PRESETS_MENU_HEADER"
        Me.PRESETS_MENU_HEADER.Size = New System.Drawing.Size(283, 24)
        Me.PRESETS_MENU_HEADER.Text = "Select A Preset"
        '
        'PRESETS_MENU_SEPARATOR_00
        '
        Me.PRESETS_MENU_SEPARATOR_00.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PRESETS_MENU_SEPARATOR_00.Name = "PRESETS_MENU_SEPARATOR_00"
        Me.PRESETS_MENU_SEPARATOR_00.Size = New System.Drawing.Size(280, 6)
        '
        'PRESETS_MENU_PRESET_DEF
        '
        Me.PRESETS_MENU_PRESET_DEF.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PRESETS_MENU_PRESET_DEF.Name = "PRESETS_MENU_PRESET_DEF"
        Me.PRESETS_MENU_PRESET_DEF.Size = New System.Drawing.Size(283, 24)
        Me.PRESETS_MENU_PRESET_DEF.Text = "Default"
        '
        'PRESETS_MENU_SEPARATOR_01
        '
        Me.PRESETS_MENU_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PRESETS_MENU_SEPARATOR_01.Name = "PRESETS_MENU_SEPARATOR_01"
        Me.PRESETS_MENU_SEPARATOR_01.Size = New System.Drawing.Size(280, 6)
        '
        'PRESETS_MENU_PRESET_VR
        '
        Me.PRESETS_MENU_PRESET_VR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PRESETS_MENU_PRESET_VR.Name = "PRESETS_MENU_PRESET_VR"
        Me.PRESETS_MENU_PRESET_VR.Size = New System.Drawing.Size(283, 24)
        Me.PRESETS_MENU_PRESET_VR.Text = "VR Headset"
        '
        'PRESETS_MENU_SEPARATOR_02
        '
        Me.PRESETS_MENU_SEPARATOR_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PRESETS_MENU_SEPARATOR_02.Name = "PRESETS_MENU_SEPARATOR_02"
        Me.PRESETS_MENU_SEPARATOR_02.Size = New System.Drawing.Size(280, 6)
        '
        'PRESETS_MENU_PRESET_01
        '
        Me.PRESETS_MENU_PRESET_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PRESETS_MENU_PRESET_01.Name = "PRESETS_MENU_PRESET_01"
        Me.PRESETS_MENU_PRESET_01.Size = New System.Drawing.Size(283, 24)
        Me.PRESETS_MENU_PRESET_01.Text = "Preset: Preset 1"
        '
        'PRESETS_MENU_PRESET_02
        '
        Me.PRESETS_MENU_PRESET_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PRESETS_MENU_PRESET_02.Name = "PRESETS_MENU_PRESET_02"
        Me.PRESETS_MENU_PRESET_02.Size = New System.Drawing.Size(283, 24)
        Me.PRESETS_MENU_PRESET_02.Text = "Preset: Preset 2"
        '
        'PRESETS_MENU_PRESET_03
        '
        Me.PRESETS_MENU_PRESET_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PRESETS_MENU_PRESET_03.Name = "PRESETS_MENU_PRESET_03"
        Me.PRESETS_MENU_PRESET_03.Size = New System.Drawing.Size(283, 24)
        Me.PRESETS_MENU_PRESET_03.Text = "Preset: Preset 3"
        '
        'PRESETS_MENU_PRESET_04
        '
        Me.PRESETS_MENU_PRESET_04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PRESETS_MENU_PRESET_04.Name = "PRESETS_MENU_PRESET_04"
        Me.PRESETS_MENU_PRESET_04.Size = New System.Drawing.Size(283, 24)
        Me.PRESETS_MENU_PRESET_04.Text = "Preset: Preset 4"
        '
        'PRESETS_MENU_PRESET_05
        '
        Me.PRESETS_MENU_PRESET_05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PRESETS_MENU_PRESET_05.Name = "PRESETS_MENU_PRESET_05"
        Me.PRESETS_MENU_PRESET_05.Size = New System.Drawing.Size(283, 24)
        Me.PRESETS_MENU_PRESET_05.Text = "Preset: Preset 5"
        '
        'PRESETS_MENU_SEPARATOR_03
        '
        Me.PRESETS_MENU_SEPARATOR_03.Name = "PRESETS_MENU_SEPARATOR_03"
        Me.PRESETS_MENU_SEPARATOR_03.Size = New System.Drawing.Size(280, 6)
        '
        'PRESETS_MENU_RESCAN
        '
        Me.PRESETS_MENU_RESCAN.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PRESETS_MENU_RESCAN.Image = My.Resources.Resources.ICON_SYSTRAY_RESTART
        Me.PRESETS_MENU_RESCAN.Name = "PRESETS_MENU_RESCAN"
        Me.PRESETS_MENU_RESCAN.Size = New System.Drawing.Size(283, 24)
        Me.PRESETS_MENU_RESCAN.Text = "Refresh Preset Profile Information"
        '
        'SYSTEM_TRAY_PRESET_EDITOR
        '
        Me.SYSTEM_TRAY_PRESET_EDITOR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_PRESET_EDITOR.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.SYSTEM_TRAY_PRESET_EDITOR.Name = "SYSTEM_TRAY_PRESET_EDITOR"
        Me.SYSTEM_TRAY_PRESET_EDITOR.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_PRESET_EDITOR.Text = "OPEN OPTIONS PRESET EDITOR"
        '
        'SYSTEM_TRAY_APP_SEPARATOR_04
        '
        Me.SYSTEM_TRAY_APP_SEPARATOR_04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_SEPARATOR_04.Name = "SYSTEM_TRAY_APP_SEPARATOR_04"
        Me.SYSTEM_TRAY_APP_SEPARATOR_04.Size = New System.Drawing.Size(301, 6)
        '
        'SYSTEM_TRAY_LAUNCH_SIM
        '
        Me.SYSTEM_TRAY_LAUNCH_SIM.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SYSTEM_TRAY_LAUNCH_SIM_VR_ON, Me.SYSTEM_TRAY_LAUNCH_SIM_VR_OFF})
        Me.SYSTEM_TRAY_LAUNCH_SIM.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_LAUNCH_SIM.Image = My.Resources.Resources.ICON_SYSTRAY_LAUNCH
        Me.SYSTEM_TRAY_LAUNCH_SIM.Name = "SYSTEM_TRAY_LAUNCH_SIM"
        Me.SYSTEM_TRAY_LAUNCH_SIM.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_LAUNCH_SIM.Text = "LAUNCH SELECTED BUILD"
        '
        'SYSTEM_TRAY_LAUNCH_SIM_VR_ON
        '
        Me.SYSTEM_TRAY_LAUNCH_SIM_VR_ON.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_LAUNCH_SIM_VR_ON.Image = My.Resources.Resources.ICON_SYSTRAY_LAUNCH_VR
        Me.SYSTEM_TRAY_LAUNCH_SIM_VR_ON.Name = "SYSTEM_TRAY_LAUNCH_SIM_VR_ON"
        Me.SYSTEM_TRAY_LAUNCH_SIM_VR_ON.Size = New System.Drawing.Size(281, 22)
        Me.SYSTEM_TRAY_LAUNCH_SIM_VR_ON.Text = "LAUNCH SELECTED BUILD IN VR MODE"
        '
        'SYSTEM_TRAY_LAUNCH_SIM_VR_OFF
        '
        Me.SYSTEM_TRAY_LAUNCH_SIM_VR_OFF.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_LAUNCH_SIM_VR_OFF.Image = My.Resources.Resources.ICON_SYSTRAY_LAUNCH_2D
        Me.SYSTEM_TRAY_LAUNCH_SIM_VR_OFF.Name = "SYSTEM_TRAY_LAUNCH_SIM_VR_OFF"
        Me.SYSTEM_TRAY_LAUNCH_SIM_VR_OFF.Size = New System.Drawing.Size(281, 22)
        Me.SYSTEM_TRAY_LAUNCH_SIM_VR_OFF.Text = "LAUNCH SELECTED BUILD IN 2D MODE"
        '
        'SYSTEM_TRAY_MODELVIEWER
        '
        Me.SYSTEM_TRAY_MODELVIEWER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_MODELVIEWER.Image = My.Resources.Resources.ICON_SYSTRAY_MODELVWR
        Me.SYSTEM_TRAY_MODELVIEWER.Name = "SYSTEM_TRAY_MODELVIEWER"
        Me.SYSTEM_TRAY_MODELVIEWER.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_MODELVIEWER.Text = "LAUNCH MODEL VIEWER"
        '
        'SYSTEM_TRAY_MULTITHREAD_MODE
        '
        Me.SYSTEM_TRAY_MULTITHREAD_MODE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_MULTITHREAD_MODE.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.SYSTEM_TRAY_MULTITHREAD_MODE.Name = "SYSTEM_TRAY_MULTITHREAD_MODE"
        Me.SYSTEM_TRAY_MULTITHREAD_MODE.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_MULTITHREAD_MODE.Text = "SYSTEM_TRAY_MULTITHREAD_MODE"
        '
        'SYSTEM_TRAY_EXTERNAL_APPS
        '
        Me.SYSTEM_TRAY_EXTERNAL_APPS.DropDown = Me.EXTERNAL_APPS_LAUNCH_SETTINGS
        Me.SYSTEM_TRAY_EXTERNAL_APPS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_EXTERNAL_APPS.Name = "SYSTEM_TRAY_EXTERNAL_APPS"
        Me.SYSTEM_TRAY_EXTERNAL_APPS.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_EXTERNAL_APPS.Text = "LAUNCH EXTERNAL APPS W/ SIM"
        '
        'EXTERNAL_APPS_LAUNCH_SETTINGS
        '
        Me.EXTERNAL_APPS_LAUNCH_SETTINGS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        '
    End Sub

End Class
