Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the windows form designer
    'It can be modified using the windows form designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart69()
        Me.LOCAL_SOURCE_SETTINGS_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LOCAL_SOURCE_SETTINGS_MENU_HEADER, Me.LOCAL_SOURCE_SETTINGS_MENU_SEPARATOR_00, Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT01, Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT02, Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT03, Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT04, Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT05, Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT06, Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT07, Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT08, Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT09, Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT10, Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT11, Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT12, Me.LOCAL_SOURCE_SETTINGS_MENU_SEPARATOR_01, Me.LOCAL_SOURCE_SETTINGS_MENU_CLEARALL})
        Me.LOCAL_SOURCE_SETTINGS_MENU.Name = "ContextMenuStrip_BUILDS"
        Me.LOCAL_SOURCE_SETTINGS_MENU.Size = New System.Drawing.Size(246, 324)
        '
        'LOCAL_SOURCE_SETTINGS_MENU_HEADER
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_HEADER.AutoSize = False
        Me.LOCAL_SOURCE_SETTINGS_MENU_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOCAL_SOURCE_SETTINGS_MENU_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_HEADER.Name = "LOCAL_SOURCE_SETTINGS_MENU_HEADER"
        Me.LOCAL_SOURCE_SETTINGS_MENU_HEADER.Size = New System.Drawing.Size(378, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_HEADER.Text = "Set Local Sources"
        Me.LOCAL_SOURCE_SETTINGS_MENU_HEADER.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SEPARATOR_00
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SEPARATOR_00.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SEPARATOR_00.Name = "LOCAL_SOURCE_SETTINGS_MENU_SEPARATOR_00"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SEPARATOR_00.Size = New System.Drawing.Size(242, 6)
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SLOT01
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT01.DropDown = Me.LOCAL_SOURCE_MENU
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT01.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT01.Name = "LOCAL_SOURCE_SETTINGS_MENU_SLOT01"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT01.Size = New System.Drawing.Size(245, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT01.Text = "SLOT 01 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU
        '
        Me.LOCAL_SOURCE_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.LOCAL_SOURCE_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LOCAL_SOURCE_MENU_HEADER, Me.LOCAL_SOURCE_MENU_SEPARATOR_01, Me.LOCAL_SOURCE_MENU_SLOT_01, Me.LOCAL_SOURCE_MENU_SLOT_02, Me.LOCAL_SOURCE_MENU_SLOT_03, Me.LOCAL_SOURCE_MENU_SLOT_04, Me.LOCAL_SOURCE_MENU_SLOT_05, Me.LOCAL_SOURCE_MENU_SLOT_06, Me.LOCAL_SOURCE_MENU_SLOT_07, Me.LOCAL_SOURCE_MENU_SLOT_08, Me.LOCAL_SOURCE_MENU_SLOT_09, Me.LOCAL_SOURCE_MENU_SLOT_10, Me.LOCAL_SOURCE_MENU_SLOT_11, Me.LOCAL_SOURCE_MENU_SLOT_12, Me.LOCAL_SOURCE_MENU_SEPARATOR_02, Me.LOCAL_SOURCE_MENU_SLOT_CLEAR})
        Me.LOCAL_SOURCE_MENU.Name = "ContextMenuStrip_BUILDS"
        Me.LOCAL_SOURCE_MENU.OwnerItem = Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT12
        Me.LOCAL_SOURCE_MENU.Size = New System.Drawing.Size(212, 324)
        '
        'LOCAL_SOURCE_MENU_HEADER
        '
        Me.LOCAL_SOURCE_MENU_HEADER.Enabled = False
        Me.LOCAL_SOURCE_MENU_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOCAL_SOURCE_MENU_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_HEADER.Name = "LOCAL_SOURCE_MENU_HEADER"
        Me.LOCAL_SOURCE_MENU_HEADER.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_HEADER.Text = "Select A Build:"
        '
        'LOCAL_SOURCE_MENU_SEPARATOR_01
        '
        Me.LOCAL_SOURCE_MENU_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SEPARATOR_01.Name = "LOCAL_SOURCE_MENU_SEPARATOR_01"
        Me.LOCAL_SOURCE_MENU_SEPARATOR_01.Size = New System.Drawing.Size(208, 6)
        '
        'LOCAL_SOURCE_MENU_SLOT_01
        '
        Me.LOCAL_SOURCE_MENU_SLOT_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_01.Name = "LOCAL_SOURCE_MENU_SLOT_01"
        Me.LOCAL_SOURCE_MENU_SLOT_01.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_01.Text = "SLOT 01 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU_SLOT_02
        '
        Me.LOCAL_SOURCE_MENU_SLOT_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_02.Name = "LOCAL_SOURCE_MENU_SLOT_02"
        Me.LOCAL_SOURCE_MENU_SLOT_02.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_02.Text = "SLOT 02 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU_SLOT_03
        '
        Me.LOCAL_SOURCE_MENU_SLOT_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_03.Name = "LOCAL_SOURCE_MENU_SLOT_03"
        Me.LOCAL_SOURCE_MENU_SLOT_03.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_03.Text = "SLOT 03 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU_SLOT_04
        '
        Me.LOCAL_SOURCE_MENU_SLOT_04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_04.Name = "LOCAL_SOURCE_MENU_SLOT_04"
        Me.LOCAL_SOURCE_MENU_SLOT_04.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_04.Text = "SLOT 04 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU_SLOT_05
        '
        Me.LOCAL_SOURCE_MENU_SLOT_05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_05.Name = "LOCAL_SOURCE_MENU_SLOT_05"
        Me.LOCAL_SOURCE_MENU_SLOT_05.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_05.Text = "SLOT 05 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU_SLOT_06
        '
        Me.LOCAL_SOURCE_MENU_SLOT_06.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_06.Name = "LOCAL_SOURCE_MENU_SLOT_06"
        Me.LOCAL_SOURCE_MENU_SLOT_06.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_06.Text = "SLOT 06 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU_SLOT_07
        '
        Me.LOCAL_SOURCE_MENU_SLOT_07.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_07.Name = "LOCAL_SOURCE_MENU_SLOT_07"
        Me.LOCAL_SOURCE_MENU_SLOT_07.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_07.Text = "SLOT 07 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU_SLOT_08
        '
        Me.LOCAL_SOURCE_MENU_SLOT_08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_08.Name = "LOCAL_SOURCE_MENU_SLOT_08"
        Me.LOCAL_SOURCE_MENU_SLOT_08.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_08.Text = "SLOT 08 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU_SLOT_09
        '
        Me.LOCAL_SOURCE_MENU_SLOT_09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_09.Name = "LOCAL_SOURCE_MENU_SLOT_09"
        Me.LOCAL_SOURCE_MENU_SLOT_09.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_09.Text = "SLOT 09 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU_SLOT_10
        '
        Me.LOCAL_SOURCE_MENU_SLOT_10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_10.Name = "LOCAL_SOURCE_MENU_SLOT_10"
        Me.LOCAL_SOURCE_MENU_SLOT_10.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_10.Text = "SLOT 10 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU_SLOT_11
        '
        Me.LOCAL_SOURCE_MENU_SLOT_11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_11.Name = "LOCAL_SOURCE_MENU_SLOT_11"
        Me.LOCAL_SOURCE_MENU_SLOT_11.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_11.Text = "SLOT 11 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU_SLOT_12
        '
        Me.LOCAL_SOURCE_MENU_SLOT_12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_12.Name = "LOCAL_SOURCE_MENU_SLOT_12"
        Me.LOCAL_SOURCE_MENU_SLOT_12.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_12.Text = "SLOT 12 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_MENU_SEPARATOR_02
        '
        Me.LOCAL_SOURCE_MENU_SEPARATOR_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SEPARATOR_02.Name = "LOCAL_SOURCE_MENU_SEPARATOR_02"
        Me.LOCAL_SOURCE_MENU_SEPARATOR_02.Size = New System.Drawing.Size(208, 6)
        '
        'LOCAL_SOURCE_MENU_SLOT_CLEAR
        '
        Me.LOCAL_SOURCE_MENU_SLOT_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_MENU_SLOT_CLEAR.Name = "LOCAL_SOURCE_MENU_SLOT_CLEAR"
        Me.LOCAL_SOURCE_MENU_SLOT_CLEAR.Size = New System.Drawing.Size(211, 22)
        Me.LOCAL_SOURCE_MENU_SLOT_CLEAR.Text = "Clear Selected Slot Setting"
        '
        'MASTER_BUILD_MENU_UPDATE_LOCALSOURCE
        '
        Me.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.DropDown = Me.LOCAL_SOURCE_MENU
        Me.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Name = "MASTER_BUILD_MENU_UPDATE_LOCALSOURCE"
        Me.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Size = New System.Drawing.Size(298, 22)
        Me.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = "SIM BUILD SLOT LOCAL SOURCE PATH"
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SLOT02
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT02.DropDown = Me.LOCAL_SOURCE_MENU
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT02.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT02.Name = "LOCAL_SOURCE_SETTINGS_MENU_SLOT02"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT02.Size = New System.Drawing.Size(245, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT02.Text = "SLOT 02 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SLOT03
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT03.DropDown = Me.LOCAL_SOURCE_MENU
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT03.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT03.Name = "LOCAL_SOURCE_SETTINGS_MENU_SLOT03"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT03.Size = New System.Drawing.Size(245, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT03.Text = "SLOT 03 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SLOT04
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT04.DropDown = Me.LOCAL_SOURCE_MENU
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT04.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT04.Name = "LOCAL_SOURCE_SETTINGS_MENU_SLOT04"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT04.Size = New System.Drawing.Size(245, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT04.Text = "SLOT 04 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SLOT05
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT05.DropDown = Me.LOCAL_SOURCE_MENU
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT05.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT05.Name = "LOCAL_SOURCE_SETTINGS_MENU_SLOT05"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT05.Size = New System.Drawing.Size(245, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT05.Text = "SLOT 05 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SLOT06
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT06.DropDown = Me.LOCAL_SOURCE_MENU
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT06.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT06.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT06.Name = "LOCAL_SOURCE_SETTINGS_MENU_SLOT06"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT06.Size = New System.Drawing.Size(245, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT06.Text = "SLOT 06 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SLOT07
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT07.DropDown = Me.LOCAL_SOURCE_MENU
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT07.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT07.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT07.Name = "LOCAL_SOURCE_SETTINGS_MENU_SLOT07"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT07.Size = New System.Drawing.Size(245, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT07.Text = "SLOT 07 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SLOT08
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT08.DropDown = Me.LOCAL_SOURCE_MENU
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT08.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT08.Name = "LOCAL_SOURCE_SETTINGS_MENU_SLOT08"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT08.Size = New System.Drawing.Size(245, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT08.Text = "SLOT 08 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SLOT09
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT09.DropDown = Me.LOCAL_SOURCE_MENU
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT09.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT09.Name = "LOCAL_SOURCE_SETTINGS_MENU_SLOT09"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT09.Size = New System.Drawing.Size(245, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT09.Text = "SLOT 09 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SLOT10
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT10.DropDown = Me.LOCAL_SOURCE_MENU
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT10.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT10.Name = "LOCAL_SOURCE_SETTINGS_MENU_SLOT10"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT10.Size = New System.Drawing.Size(245, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT10.Text = "SLOT 10 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SLOT11
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT11.DropDown = Me.LOCAL_SOURCE_MENU
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT11.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT11.Name = "LOCAL_SOURCE_SETTINGS_MENU_SLOT11"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT11.Size = New System.Drawing.Size(245, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT11.Text = "SLOT 11 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SLOT12
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT12.DropDown = Me.LOCAL_SOURCE_MENU
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT12.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT12.Name = "LOCAL_SOURCE_SETTINGS_MENU_SLOT12"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT12.Size = New System.Drawing.Size(245, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_SLOT12.Text = "SLOT 12 - LOCAL SOURCE"
        '
        'LOCAL_SOURCE_SETTINGS_MENU_SEPARATOR_01
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_SEPARATOR_01.Name = "LOCAL_SOURCE_SETTINGS_MENU_SEPARATOR_01"
        Me.LOCAL_SOURCE_SETTINGS_MENU_SEPARATOR_01.Size = New System.Drawing.Size(242, 6)
        '
        'LOCAL_SOURCE_SETTINGS_MENU_CLEARALL
        '
        Me.LOCAL_SOURCE_SETTINGS_MENU_CLEARALL.AutoSize = False
        Me.LOCAL_SOURCE_SETTINGS_MENU_CLEARALL.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LOCAL_SOURCE_SETTINGS_MENU_CLEARALL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOCAL_SOURCE_SETTINGS_MENU_CLEARALL.Image = My.Resources.Resources.ICON_SYSTRAY_CLOSE
        Me.LOCAL_SOURCE_SETTINGS_MENU_CLEARALL.Name = "LOCAL_SOURCE_SETTINGS_MENU_CLEARALL"
        Me.LOCAL_SOURCE_SETTINGS_MENU_CLEARALL.Size = New System.Drawing.Size(378, 22)
        Me.LOCAL_SOURCE_SETTINGS_MENU_CLEARALL.Text = "Clear all local source settings"
        Me.LOCAL_SOURCE_SETTINGS_MENU_CLEARALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ADV_UPD_OPTIONS_UPDATER_LAUNCH
        '
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.BackgroundColor = System.Drawing.Color.Empty
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.IsDerivedStyle = True
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.Location = New System.Drawing.Point(811, 154)
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.Name = "ADV_UPD_OPTIONS_UPDATER_LAUNCH"
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.Size = New System.Drawing.Size(58, 22)
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.Style = MetroSet_UI.Enums.Style.Light
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.Switched = False
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.TabIndex = 4511
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.ThemeAuthor = "Narwin"
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH, "Launches Sim After Update is complete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*Note: The default launch after sim behavior is controlled" &
        " by ED's Updater and not the app, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DCS will not launch using presets or options set in this app.")
        Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'ADV_UPD_OPTIONS_UPDATER_SILENT
        '
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.BackgroundColor = System.Drawing.Color.Empty
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.IsDerivedStyle = True
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.Location = New System.Drawing.Point(811, 46)
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.Name = "ADV_UPD_OPTIONS_UPDATER_SILENT"
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.Size = New System.Drawing.Size(58, 22)
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.Style = MetroSet_UI.Enums.Style.Light
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = False
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.TabIndex = 4510
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.ThemeAuthor = "Narwin"
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_UPD_OPTIONS_UPDATER_SILENT, "Launches Updater in Silent Mode (No Prompts)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*Note: This does not bypas" &
        "s Windows U.A.C. Prompts.")
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'ADV_UPD_OPTIONS_BRANCH_COMBOBOX
        '
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.AllowDrop = True
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.CausesValidation = False
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.FormattingEnabled = True
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.IsDerivedStyle = True
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.ItemHeight = 16
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.Items.AddRange(New Object() {"Release Branch", "Open Beta Branch", "Open Alpha Branch", "Release Dedicated Server Branch", "Open Beta Dedicated Server Branch", "Custom Branch"})
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.Location = New System.Drawing.Point(32, 350)
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.Name = "ADV_UPD_OPTIONS_BRANCH_COMBOBOX"
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.Size = New System.Drawing.Size(249, 22)
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.TabIndex = 4504
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.ThemeAuthor = "Narwin"
        Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX, "Select a Branch")
        '
        'Button_MANUALLY_INIT_MERGED
        '
        Me.Button_MANUALLY_INIT_MERGED.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUALLY_INIT_MERGED.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUALLY_INIT_MERGED.Enabled = False
        Me.Button_MANUALLY_INIT_MERGED.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUALLY_INIT_MERGED.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Button_MANUALLY_INIT_MERGED.ForeColor = System.Drawing.Color.Black
        Me.Button_MANUALLY_INIT_MERGED.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUALLY_INIT_MERGED.Location = New System.Drawing.Point(445, 300)
        Me.Button_MANUALLY_INIT_MERGED.Name = "Button_MANUALLY_INIT_MERGED"
        Me.Button_MANUALLY_INIT_MERGED.Size = New System.Drawing.Size(229, 24)
        Me.Button_MANUALLY_INIT_MERGED.TabIndex = 4518
        Me.Button_MANUALLY_INIT_MERGED.Text = "Manually Initialize Sim"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.Button_MANUALLY_INIT_MERGED, "Initilize Sim Install")
        Me.Button_MANUALLY_INIT_MERGED.UseVisualStyleBackColor = True
        '
        'ADV_UPD_OPTIONS_CUSTOM_BRANCH
        '
        Me.ADV_UPD_OPTIONS_CUSTOM_BRANCH.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_CUSTOM_BRANCH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_CUSTOM_BRANCH.Location = New System.Drawing.Point(30, 379)
        Me.ADV_UPD_OPTIONS_CUSTOM_BRANCH.Name = "ADV_UPD_OPTIONS_CUSTOM_BRANCH"
        Me.ADV_UPD_OPTIONS_CUSTOM_BRANCH.Size = New System.Drawing.Size(180, 18)
        Me.ADV_UPD_OPTIONS_CUSTOM_BRANCH.TabIndex = 9922
        Me.ADV_UPD_OPTIONS_CUSTOM_BRANCH.Text = "Enter Custom Branch"
        '
        'ADV_UPD_OPTIONS_CUSTOM_VERSION
        '
        Me.ADV_UPD_OPTIONS_CUSTOM_VERSION.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_CUSTOM_VERSION.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_CUSTOM_VERSION.Location = New System.Drawing.Point(30, 407)
        Me.ADV_UPD_OPTIONS_CUSTOM_VERSION.Name = "ADV_UPD_OPTIONS_CUSTOM_VERSION"
        Me.ADV_UPD_OPTIONS_CUSTOM_VERSION.Size = New System.Drawing.Size(180, 18)
        Me.ADV_UPD_OPTIONS_CUSTOM_VERSION.TabIndex = 9923
        Me.ADV_UPD_OPTIONS_CUSTOM_VERSION.Text = "Enter Custom Version #"
        '
        'ADV_UPD_OPTIONS_KA50_LICENCE
        '
        Me.ADV_UPD_OPTIONS_KA50_LICENCE.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_KA50_LICENCE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_KA50_LICENCE.Location = New System.Drawing.Point(29, 484)
        Me.ADV_UPD_OPTIONS_KA50_LICENCE.Name = "ADV_UPD_OPTIONS_KA50_LICENCE"
        Me.ADV_UPD_OPTIONS_KA50_LICENCE.Size = New System.Drawing.Size(180, 18)
        Me.ADV_UPD_OPTIONS_KA50_LICENCE.TabIndex = 9926
        Me.ADV_UPD_OPTIONS_KA50_LICENCE.Text = "Ka-50 License"
        '
        'ADV_UPD_OPTIONS_A10C_LICENCE
        '
        Me.ADV_UPD_OPTIONS_A10C_LICENCE.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_A10C_LICENCE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_A10C_LICENCE.Location = New System.Drawing.Point(30, 458)
        Me.ADV_UPD_OPTIONS_A10C_LICENCE.Name = "ADV_UPD_OPTIONS_A10C_LICENCE"
        Me.ADV_UPD_OPTIONS_A10C_LICENCE.Size = New System.Drawing.Size(180, 18)
        Me.ADV_UPD_OPTIONS_A10C_LICENCE.TabIndex = 9925
        Me.ADV_UPD_OPTIONS_A10C_LICENCE.Text = "A-10C License"
        '
        'ADV_UPD_OPTIONS_TRAIN_LICENCE
        '
        Me.ADV_UPD_OPTIONS_TRAIN_LICENCE.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_TRAIN_LICENCE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_TRAIN_LICENCE.Location = New System.Drawing.Point(29, 510)
        Me.ADV_UPD_OPTIONS_TRAIN_LICENCE.Name = "ADV_UPD_OPTIONS_TRAIN_LICENCE"
        Me.ADV_UPD_OPTIONS_TRAIN_LICENCE.Size = New System.Drawing.Size(180, 18)
        Me.ADV_UPD_OPTIONS_TRAIN_LICENCE.TabIndex = 9927
        Me.ADV_UPD_OPTIONS_TRAIN_LICENCE.Text = "Training Language"
        '
        'ADV_UPD_OPTIONS_LAUNCH_AFTER_UPDATE
        '
        Me.ADV_UPD_OPTIONS_LAUNCH_AFTER_UPDATE.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_LAUNCH_AFTER_UPDATE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_LAUNCH_AFTER_UPDATE.Location = New System.Drawing.Point(440, 156)
        Me.ADV_UPD_OPTIONS_LAUNCH_AFTER_UPDATE.Name = "ADV_UPD_OPTIONS_LAUNCH_AFTER_UPDATE"
        Me.ADV_UPD_OPTIONS_LAUNCH_AFTER_UPDATE.Size = New System.Drawing.Size(366, 18)
        Me.ADV_UPD_OPTIONS_LAUNCH_AFTER_UPDATE.TabIndex = 9939
        Me.ADV_UPD_OPTIONS_LAUNCH_AFTER_UPDATE.Text = "Launch sim after update"
        '
        'ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS
        '
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS.Location = New System.Drawing.Point(445, 328)
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS.Name = "ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS"
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS.Size = New System.Drawing.Size(425, 115)
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS.TabIndex = 9944
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS.Text = "Updater Path: Not Set" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "New Install Path: Not Set" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "New Install Branch: Not Set" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initialization Stage 1: Pending" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initializ" &
    "ation Stage 2: Pending" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initialization Stage 3: Pending" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS
        '
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_LABEL)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.SETTINGS_MANAGE_EXT_APPS_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_DESCRIPTION)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_AUTOEXEC)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS_DESCRIPTION)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS_DESCRIPTION)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_VR_DESCRIPTIONS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_EXT_APPS_LABEL)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.PANELTEXTBOX_ADVLAUNCH_ARGS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_RENDER_API)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_VR_RENDERING)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_VR_RENDERING_DEBUG_OPTIONS)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Font = Nothing
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Name = "TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS"
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Size = New System.Drawing.Size(1234, 666)
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.TabIndex = 9
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Text = "Advanced Launcher Options"
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.ToolTipText = Nothing
        '
        'ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES
        '
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.BackgroundColor = System.Drawing.Color.Empty
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.IsDerivedStyle = True
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.Location = New System.Drawing.Point(410, 110)
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.Name = "ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES"
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.Size = New System.Drawing.Size(58, 22)
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.Style = MetroSet_UI.Enums.Style.Light
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.Switched = False
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.TabIndex = 9955
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.Text = "HI!"
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.ThemeAuthor = "Narwin"
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES, "Auto switch preset to VR Preset when launching in VR Mode.")
        Me.ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_LABEL
        '
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_LABEL.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_LABEL.Location = New System.Drawing.Point(25, 42)
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_LABEL.Name = "ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_LABEL"
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_LABEL.Size = New System.Drawing.Size(198, 18)
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_LABEL.TabIndex = 9954
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_LABEL.Text = "Custom launch arguments"
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_LABEL.Visible = False
        '
        'ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH
        '
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.IsDerivedStyle = True
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.Location = New System.Drawing.Point(230, 40)
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.Name = "ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH"
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.Switched = False
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.TabIndex = 9953
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.Text = "HI!"
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.ThemeAuthor = "Narwin"
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH, "Auto switch preset to VR Preset when launching in VR Mode.")
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_SWITCH.Visible = False
        '
        'SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON
        '
        Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.Location = New System.Drawing.Point(450, 5)
        Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.Name = "SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON"
        Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.Size = New System.Drawing.Size(263, 24)
        Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.TabIndex = 9952
        Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.Text = "EXTERNAL APPLICATIONS LAUNCH ORDER"
        Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON, "Manage external applications launch order")
        Me.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.UseVisualStyleBackColor = True
        '
        'ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON
        '
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON.Location = New System.Drawing.Point(370, 437)
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON.Name = "ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON"
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON.Size = New System.Drawing.Size(70, 22)
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON.TabIndex = 9949
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON.Text = "BACKUP"
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON.UseVisualStyleBackColor = True
        '
        'SETTINGS_MANAGE_EXT_APPS_BUTTON
        '
        Me.SETTINGS_MANAGE_EXT_APPS_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SETTINGS_MANAGE_EXT_APPS_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_MANAGE_EXT_APPS_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SETTINGS_MANAGE_EXT_APPS_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SETTINGS_MANAGE_EXT_APPS_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.SETTINGS_MANAGE_EXT_APPS_BUTTON.Location = New System.Drawing.Point(230, 5)
        Me.SETTINGS_MANAGE_EXT_APPS_BUTTON.Name = "SETTINGS_MANAGE_EXT_APPS_BUTTON"
        Me.SETTINGS_MANAGE_EXT_APPS_BUTTON.Size = New System.Drawing.Size(215, 24)
        Me.SETTINGS_MANAGE_EXT_APPS_BUTTON.TabIndex = 9939
        Me.SETTINGS_MANAGE_EXT_APPS_BUTTON.Text = "MANAGE EXTERNAL APPLICATIONS"
        Me.SETTINGS_MANAGE_EXT_APPS_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_MANAGE_EXT_APPS_BUTTON, "Manage external applications.")
        Me.SETTINGS_MANAGE_EXT_APPS_BUTTON.UseVisualStyleBackColor = True
        '
        'ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON
        '
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON.Location = New System.Drawing.Point(295, 437)
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON.Name = "ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON"
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON.Size = New System.Drawing.Size(70, 22)
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON.TabIndex = 9948
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON.Text = "SAVE"
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON.UseVisualStyleBackColor = True
        '
        'ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON
        '
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON.Location = New System.Drawing.Point(370, 261)
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON.Name = "ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON"
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON.Size = New System.Drawing.Size(70, 22)
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON.TabIndex = 9947
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON.Text = "BACKUP"
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON.UseVisualStyleBackColor = True
        '
        'ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON
        '
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON.Location = New System.Drawing.Point(295, 261)
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON.Name = "ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON"
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON.Size = New System.Drawing.Size(70, 22)
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON.TabIndex = 9946
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON.Text = "SAVE"
        Me.ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON.UseVisualStyleBackColor = True
        '
        'ADV_LAUNCH_OPTIONS_AUTOEXEC_DESCRIPTION
        '
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_DESCRIPTION.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_DESCRIPTION.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_DESCRIPTION.Location = New System.Drawing.Point(695, 465)
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_DESCRIPTION.Name = "ADV_LAUNCH_OPTIONS_AUTOEXEC_DESCRIPTION"
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_DESCRIPTION.Size = New System.Drawing.Size(473, 121)
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_DESCRIPTION.TabIndex = 9945
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC_DESCRIPTION.Text = "Used for Autoexec.cfg variables loaded by Sim." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i.e. :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "options.graph" &
    "ics.maxfps = 60" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "options.graphics.ScreenshotQuality = 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "options.graphics.ScreenshotE" &
    "xt = ""png"""
        '
        'ADV_LAUNCH_OPTIONS_AUTOEXEC
        '
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC.Location = New System.Drawing.Point(25, 439)
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC.Name = "ADV_LAUNCH_OPTIONS_AUTOEXEC"
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC.Size = New System.Drawing.Size(198, 18)
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC.TabIndex = 9944
        Me.ADV_LAUNCH_OPTIONS_AUTOEXEC.Text = "Edit DCS Autoexec.cfg"
        '
        'ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS
        '
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
