Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart59()
        Me.MetroSetDivider_LEFT_001.Location = New System.Drawing.Point(11, 162)
        Me.MetroSetDivider_LEFT_001.Name = "MetroSetDivider_LEFT_001"
        Me.MetroSetDivider_LEFT_001.Orientation = MetroSet_UI.Enums.DividerStyle.Horizontal
        Me.MetroSetDivider_LEFT_001.Size = New System.Drawing.Size(138, 4)
        Me.MetroSetDivider_LEFT_001.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetDivider_LEFT_001.StyleManager = Me.StyleManager1
        Me.MetroSetDivider_LEFT_001.TabIndex = 9901
        Me.MetroSetDivider_LEFT_001.TabStop = False
        Me.MetroSetDivider_LEFT_001.Text = "MetroSetDivider2"
        Me.MetroSetDivider_LEFT_001.ThemeAuthor = "Narwin"
        Me.MetroSetDivider_LEFT_001.ThemeName = "MetroLight"
        Me.MetroSetDivider_LEFT_001.Thickness = 1
        '
        'MetroSetDivider_LEFT_003
        '
        Me.MetroSetDivider_LEFT_003.IsDerivedStyle = True
        Me.MetroSetDivider_LEFT_003.Location = New System.Drawing.Point(11, 371)
        Me.MetroSetDivider_LEFT_003.Name = "MetroSetDivider_LEFT_003"
        Me.MetroSetDivider_LEFT_003.Orientation = MetroSet_UI.Enums.DividerStyle.Horizontal
        Me.MetroSetDivider_LEFT_003.Size = New System.Drawing.Size(138, 4)
        Me.MetroSetDivider_LEFT_003.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetDivider_LEFT_003.StyleManager = Me.StyleManager1
        Me.MetroSetDivider_LEFT_003.TabIndex = 9902
        Me.MetroSetDivider_LEFT_003.TabStop = False
        Me.MetroSetDivider_LEFT_003.Text = "MetroSetDivider4"
        Me.MetroSetDivider_LEFT_003.ThemeAuthor = "Narwin"
        Me.MetroSetDivider_LEFT_003.ThemeName = "MetroLight"
        Me.MetroSetDivider_LEFT_003.Thickness = 1
        '
        'ContextMenuStrip_BUILDS
        '
        Me.ContextMenuStrip_BUILDS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ContextMenuStrip_BUILDS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlternateLaunchMenuToolStripMenuItem, Me.ToolStripSeparator10, Me.HOME_SLOT1BUILDToolStripMenuItem1, Me.HOME_SLOT2BUILDToolStripMenuItem1, Me.HOME_SLOT3BUILDToolStripMenuItem1, Me.HOME_SLOT4BUILDToolStripMenuItem1, Me.HOME_SLOT5BUILDToolStripMenuItem1, Me.HOME_SLOT6BUILDToolStripMenuItem1})
        Me.ContextMenuStrip_BUILDS.Name = "ContextMenuStrip_BUILDS"
        Me.ContextMenuStrip_BUILDS.Size = New System.Drawing.Size(164, 178)
        '
        'AlternateLaunchMenuToolStripMenuItem
        '
        Me.AlternateLaunchMenuToolStripMenuItem.Enabled = False
        Me.AlternateLaunchMenuToolStripMenuItem.Name = "AlternateLaunchMenuToolStripMenuItem"
        Me.AlternateLaunchMenuToolStripMenuItem.Size = New System.Drawing.Size(163, 24)
        Me.AlternateLaunchMenuToolStripMenuItem.Text = "Select A Build:"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(160, 6)
        '
        'HOME_SLOT1BUILDToolStripMenuItem1
        '
        Me.HOME_SLOT1BUILDToolStripMenuItem1.Name = "HOME_SLOT1BUILDToolStripMenuItem1"
        Me.HOME_SLOT1BUILDToolStripMenuItem1.Size = New System.Drawing.Size(163, 24)
        Me.HOME_SLOT1BUILDToolStripMenuItem1.Text = "SLOT 1"
        '
        'HOME_SLOT2BUILDToolStripMenuItem1
        '
        Me.HOME_SLOT2BUILDToolStripMenuItem1.Name = "HOME_SLOT2BUILDToolStripMenuItem1"
        Me.HOME_SLOT2BUILDToolStripMenuItem1.Size = New System.Drawing.Size(163, 24)
        Me.HOME_SLOT2BUILDToolStripMenuItem1.Text = "SLOT 2"
        '
        'HOME_SLOT3BUILDToolStripMenuItem1
        '
        Me.HOME_SLOT3BUILDToolStripMenuItem1.Name = "HOME_SLOT3BUILDToolStripMenuItem1"
        Me.HOME_SLOT3BUILDToolStripMenuItem1.Size = New System.Drawing.Size(163, 24)
        Me.HOME_SLOT3BUILDToolStripMenuItem1.Text = "SLOT 3"
        '
        'HOME_SLOT4BUILDToolStripMenuItem1
        '
        Me.HOME_SLOT4BUILDToolStripMenuItem1.Name = "HOME_SLOT4BUILDToolStripMenuItem1"
        Me.HOME_SLOT4BUILDToolStripMenuItem1.Size = New System.Drawing.Size(163, 24)
        Me.HOME_SLOT4BUILDToolStripMenuItem1.Text = "SLOT 4"
        '
        'HOME_SLOT5BUILDToolStripMenuItem1
        '
        Me.HOME_SLOT5BUILDToolStripMenuItem1.Name = "HOME_SLOT5BUILDToolStripMenuItem1"
        Me.HOME_SLOT5BUILDToolStripMenuItem1.Size = New System.Drawing.Size(163, 24)
        Me.HOME_SLOT5BUILDToolStripMenuItem1.Text = "SLOT 5"
        '
        'HOME_SLOT6BUILDToolStripMenuItem1
        '
        Me.HOME_SLOT6BUILDToolStripMenuItem1.Name = "HOME_SLOT6BUILDToolStripMenuItem1"
        Me.HOME_SLOT6BUILDToolStripMenuItem1.Size = New System.Drawing.Size(163, 24)
        Me.HOME_SLOT6BUILDToolStripMenuItem1.Text = "SLOT 6"
        '
        'ContextMenuStrip_PRESETS
        '
        Me.ContextMenuStrip_PRESETS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ContextMenuStrip_PRESETS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectAPresetToolStripMenuItem, Me.ToolStripSeparator11, Me.PRESET_DF_MenuItem, Me.ToolStripSeparator12, Me.PRESET_VR_MenuItem, Me.ToolStripSeparator13, Me.PRESET_01_MenuItem, Me.PRESET_02_MenuItem, Me.PRESET_03_MenuItem, Me.PRESET_04_MenuItem})
        Me.ContextMenuStrip_PRESETS.Name = "ContextMenuStrip_PRESETS"
        Me.ContextMenuStrip_PRESETS.Size = New System.Drawing.Size(174, 190)
        '
        'SelectAPresetToolStripMenuItem
        '
        Me.SelectAPresetToolStripMenuItem.Enabled = False
        Me.SelectAPresetToolStripMenuItem.Name = "SelectAPresetToolStripMenuItem"
        Me.SelectAPresetToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.SelectAPresetToolStripMenuItem.Text = "Select A Preset"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(170, 6)
        '
        'PRESET_DF_MenuItem
        '
        Me.PRESET_DF_MenuItem.Name = "PRESET_DF_MenuItem"
        Me.PRESET_DF_MenuItem.Size = New System.Drawing.Size(173, 24)
        Me.PRESET_DF_MenuItem.Text = "Default"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(170, 6)
        '
        'PRESET_VR_MenuItem
        '
        Me.PRESET_VR_MenuItem.Name = "PRESET_VR_MenuItem"
        Me.PRESET_VR_MenuItem.Size = New System.Drawing.Size(173, 24)
        Me.PRESET_VR_MenuItem.Text = "VR Headset"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(170, 6)
        '
        'PRESET_01_MenuItem
        '
        Me.PRESET_01_MenuItem.Name = "PRESET_01_MenuItem"
        Me.PRESET_01_MenuItem.Size = New System.Drawing.Size(173, 24)
        Me.PRESET_01_MenuItem.Text = "Preset: Preset 1"
        '
        'PRESET_02_MenuItem
        '
        Me.PRESET_02_MenuItem.Name = "PRESET_02_MenuItem"
        Me.PRESET_02_MenuItem.Size = New System.Drawing.Size(173, 24)
        Me.PRESET_02_MenuItem.Text = "Preset: Preset 2"
        '
        'PRESET_03_MenuItem
        '
        Me.PRESET_03_MenuItem.Name = "PRESET_03_MenuItem"
        Me.PRESET_03_MenuItem.Size = New System.Drawing.Size(173, 24)
        Me.PRESET_03_MenuItem.Text = "Preset: Preset 3"
        '
        'PRESET_04_MenuItem
        '
        Me.PRESET_04_MenuItem.Name = "PRESET_04_MenuItem"
        Me.PRESET_04_MenuItem.Size = New System.Drawing.Size(173, 24)
        Me.PRESET_04_MenuItem.Text = "Preset: Preset 4"
        '
        'ContextMenuStrip_LOCALSOURCE
        '
        Me.ContextMenuStrip_LOCALSOURCE.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_SELECT, Me.ToolStripSeparator1, Me.ToolStripMenuItem2_SLOT1, Me.ToolStripMenuItem2_SLOT2, Me.ToolStripMenuItem2_SLOT3, Me.ToolStripMenuItem2_SLOT4, Me.ToolStripMenuItem2_SLOT5, Me.ToolStripMenuItem2_SLOT6, Me.ToolStripSeparator4, Me.ToolStripMenuItem2_CLEAR})
        Me.ContextMenuStrip_LOCALSOURCE.Name = "ContextMenuStrip_BUILDS"
        Me.ContextMenuStrip_LOCALSOURCE.Size = New System.Drawing.Size(212, 192)
        '
        'ToolStripMenuItem_SELECT
        '
        Me.ToolStripMenuItem_SELECT.Enabled = False
        Me.ToolStripMenuItem_SELECT.Name = "ToolStripMenuItem_SELECT"
        Me.ToolStripMenuItem_SELECT.Size = New System.Drawing.Size(211, 22)
        Me.ToolStripMenuItem_SELECT.Text = "Select A Build:"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(208, 6)
        '
        'ToolStripMenuItem2_SLOT1
        '
        Me.ToolStripMenuItem2_SLOT1.Name = "ToolStripMenuItem2_SLOT1"
        Me.ToolStripMenuItem2_SLOT1.Size = New System.Drawing.Size(211, 22)
        '
        'ToolStripMenuItem2_SLOT2
        '
        Me.ToolStripMenuItem2_SLOT2.Name = "ToolStripMenuItem2_SLOT2"
        Me.ToolStripMenuItem2_SLOT2.Size = New System.Drawing.Size(211, 22)
        '
        'ToolStripMenuItem2_SLOT3
        '
        Me.ToolStripMenuItem2_SLOT3.Name = "ToolStripMenuItem2_SLOT3"
        Me.ToolStripMenuItem2_SLOT3.Size = New System.Drawing.Size(211, 22)
        '
        'ToolStripMenuItem2_SLOT4
        '
        Me.ToolStripMenuItem2_SLOT4.Name = "ToolStripMenuItem2_SLOT4"
        Me.ToolStripMenuItem2_SLOT4.Size = New System.Drawing.Size(211, 22)
        '
        'ToolStripMenuItem2_SLOT5
        '
        Me.ToolStripMenuItem2_SLOT5.Name = "ToolStripMenuItem2_SLOT5"
        Me.ToolStripMenuItem2_SLOT5.Size = New System.Drawing.Size(211, 22)
        '
        'ToolStripMenuItem2_SLOT6
        '
        Me.ToolStripMenuItem2_SLOT6.Name = "ToolStripMenuItem2_SLOT6"
        Me.ToolStripMenuItem2_SLOT6.Size = New System.Drawing.Size(211, 22)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(208, 6)
        '
        'ToolStripMenuItem2_CLEAR
        '
        Me.ToolStripMenuItem2_CLEAR.Name = "ToolStripMenuItem2_CLEAR"
        Me.ToolStripMenuItem2_CLEAR.Size = New System.Drawing.Size(211, 22)
        Me.ToolStripMenuItem2_CLEAR.Text = "Clear Selected Slot Setting"
        '
        'MetroSetLabel_LOAD_PERCENT
        '
        Me.MetroSetLabel_LOAD_PERCENT.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetLabel_LOAD_PERCENT.IsDerivedStyle = True
        Me.MetroSetLabel_LOAD_PERCENT.Location = New System.Drawing.Point(1148, 7)
        Me.MetroSetLabel_LOAD_PERCENT.Name = "MetroSetLabel_LOAD_PERCENT"
        Me.MetroSetLabel_LOAD_PERCENT.Size = New System.Drawing.Size(38, 16)
        Me.MetroSetLabel_LOAD_PERCENT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_LOAD_PERCENT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_LOAD_PERCENT.TabIndex = 1371
        Me.MetroSetLabel_LOAD_PERCENT.Text = "0%"
        Me.MetroSetLabel_LOAD_PERCENT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_LOAD_PERCENT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_LOAD_PERCENT.ThemeName = "MetroLight"
        '
        'MetroSetProgressBar_MAIN_01
        '
        Me.MetroSetProgressBar_MAIN_01.BackgroundColor = System.Drawing.Color.Transparent
        Me.MetroSetProgressBar_MAIN_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetProgressBar_MAIN_01.DisabledBackColor = System.Drawing.Color.Transparent
        Me.MetroSetProgressBar_MAIN_01.DisabledBorderColor = System.Drawing.Color.Transparent
        Me.MetroSetProgressBar_MAIN_01.DisabledProgressColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetProgressBar_MAIN_01.IsDerivedStyle = False
        Me.MetroSetProgressBar_MAIN_01.Location = New System.Drawing.Point(964, 14)
        Me.MetroSetProgressBar_MAIN_01.Maximum = 100
        Me.MetroSetProgressBar_MAIN_01.Minimum = 0
        Me.MetroSetProgressBar_MAIN_01.Name = "MetroSetProgressBar_MAIN_01"
        Me.MetroSetProgressBar_MAIN_01.Orientation = MetroSet_UI.Enums.ProgressOrientation.Horizontal
        Me.MetroSetProgressBar_MAIN_01.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetProgressBar_MAIN_01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MetroSetProgressBar_MAIN_01.Size = New System.Drawing.Size(178, 5)
        Me.MetroSetProgressBar_MAIN_01.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetProgressBar_MAIN_01.StyleManager = Me.StyleManager1
        Me.MetroSetProgressBar_MAIN_01.TabIndex = 1370
        Me.MetroSetProgressBar_MAIN_01.Text = "MetroSetProgressBar_SPLASH"
        Me.MetroSetProgressBar_MAIN_01.ThemeAuthor = "Narwin"
        Me.MetroSetProgressBar_MAIN_01.ThemeName = "MetroLight"
        Me.MetroSetProgressBar_MAIN_01.Value = 0
        '
        'ContextMenuStrip_MODULE_FILTER
        '
        Me.ContextMenuStrip_MODULE_FILTER.BackColor = System.Drawing.SystemColors.Control
        Me.ContextMenuStrip_MODULE_FILTER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ContextMenuStrip_MODULE_FILTER.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_MENU, Me.MODULE_FILTER_CAT, Me.MODULE_FILTER_DEV, Me.MODULE_FILTER_CLASS, Me.MODULE_FILTER_SEPARATOR_01, Me.MODULE_FILTER_ERA, Me.MODULE_FILTER_SEPARATOR_02, Me.CAMPAIGN_FILTER_DEVELOPER, Me.CAMPAIGN_FILTER_THEATER, Me.CAMPAIGN_FILTER_AIRCRAFT, Me.MODULE_FILTER_SEPARATOR_03, Me.MODULE_FILTER_STATUS, Me.MODULE_FILTER_SEPARATOR_04, Me.MODULE_FILTER_STATUS_RESET, Me.MODULE_FILTER_SEPARATOR_05, Me.MODULE_FILTER_CHECK_ALL, Me.MODULE_FILTER_UNCHECK_ALL})
        Me.ContextMenuStrip_MODULE_FILTER.Name = "ContextMenuStrip_MODULE_FILTER"
        Me.ContextMenuStrip_MODULE_FILTER.ShowImageMargin = False
        Me.ContextMenuStrip_MODULE_FILTER.Size = New System.Drawing.Size(267, 322)
        '
        'MODULE_MENU
        '
        Me.MODULE_MENU.Enabled = False
        Me.MODULE_MENU.Name = "MODULE_MENU"
        Me.MODULE_MENU.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_MENU.Text = "Module Filters / Options Menu"
        '
        'MODULE_FILTER_CAT
        '
        Me.MODULE_FILTER_CAT.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_FILTER_CAT_DCS, Me.MODULE_FILTER_CAT_FC3})
        Me.MODULE_FILTER_CAT.Name = "MODULE_FILTER_CAT"
        Me.MODULE_FILTER_CAT.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_CAT.Text = "By Module Type"
        Me.MODULE_FILTER_CAT.ToolTipText = "Filter Modules by Type (DCS or FC3)"
        '
        'MODULE_FILTER_CAT_DCS
        '
        Me.MODULE_FILTER_CAT_DCS.Checked = True
        Me.MODULE_FILTER_CAT_DCS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CAT_DCS.Name = "MODULE_FILTER_CAT_DCS"
        Me.MODULE_FILTER_CAT_DCS.Size = New System.Drawing.Size(277, 24)
        Me.MODULE_FILTER_CAT_DCS.Text = "D.C.S. Series (Study Sim Level)"
        '
        'MODULE_FILTER_CAT_FC3
        '
        Me.MODULE_FILTER_CAT_FC3.Checked = True
        Me.MODULE_FILTER_CAT_FC3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CAT_FC3.Name = "MODULE_FILTER_CAT_FC3"
        Me.MODULE_FILTER_CAT_FC3.Size = New System.Drawing.Size(277, 24)
        Me.MODULE_FILTER_CAT_FC3.Text = "Flaming Cliffs Series (Entry Level)"
        '
        'MODULE_FILTER_DEV
        '
        Me.MODULE_FILTER_DEV.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_FILTER_DEV_ED, Me.MODULE_FILTER_DEV_BST, Me.MODULE_FILTER_DEV_SEPARATOR_01, Me.MODULE_FILTER_DEV_3RDPARTY, Me.MODULE_FILTER_DEV_AERGES, Me.MODULE_FILTER_DEV_AVIODEV, Me.MODULE_FILTER_DEV_DEKA, Me.MODULE_FILTER_DEV_HEATBLUR, Me.MODULE_FILTER_DEV_INDIAFOXTECHO, Me.MODULE_FILTER_DEV_MAGNITUDE3, Me.MODULE_FILTER_DEV_OCTOPUSG, Me.MODULE_FILTER_DEV_ONRETECH, Me.MODULE_FILTER_DEV_POLYCHOP, Me.MODULE_FILTER_DEV_RazBAM, Me.MODULE_FILTER_DEV_UGRA, Me.MODULE_FILTER_DEV_SEPARATOR_02, Me.MODULE_FILTER_DEV_UNL_UNLICENSED, Me.MODULE_FILTER_DEV_UNL_CIRIBOB, Me.MODULE_FILTER_DEV_UNL_COMMUNITY, Me.MODULE_FILTER_DEV_UNL_RAIA, Me.MODULE_FILTER_DEV_UNL_VNAO, Me.MODULE_FILTER_DEV_SEPARATOR_03, Me.MODULE_FILTER_DEV_UNL_DISCONTINUED, Me.MODULE_FILTER_DEV_UNL_VEAO})
        Me.MODULE_FILTER_DEV.Name = "MODULE_FILTER_DEV"
        Me.MODULE_FILTER_DEV.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_DEV.Text = "By Module Developer"
        Me.MODULE_FILTER_DEV.ToolTipText = "Filter Modules by Developer"
        '
        'MODULE_FILTER_DEV_ED
        '
        Me.MODULE_FILTER_DEV_ED.Checked = True
        Me.MODULE_FILTER_DEV_ED.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_ED.Name = "MODULE_FILTER_DEV_ED"
        Me.MODULE_FILTER_DEV_ED.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_ED.Text = "Eagle Dynamics"
        '
        'MODULE_FILTER_DEV_BST
        '
        Me.MODULE_FILTER_DEV_BST.Checked = True
        Me.MODULE_FILTER_DEV_BST.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_BST.Name = "MODULE_FILTER_DEV_BST"
        Me.MODULE_FILTER_DEV_BST.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_BST.Text = "Belsimtek"
        '
        'MODULE_FILTER_DEV_SEPARATOR_01
        '
        Me.MODULE_FILTER_DEV_SEPARATOR_01.Name = "MODULE_FILTER_DEV_SEPARATOR_01"
        Me.MODULE_FILTER_DEV_SEPARATOR_01.Size = New System.Drawing.Size(239, 6)
        '
        'MODULE_FILTER_DEV_3RDPARTY
        '
        Me.MODULE_FILTER_DEV_3RDPARTY.Enabled = False
        Me.MODULE_FILTER_DEV_3RDPARTY.Name = "MODULE_FILTER_DEV_3RDPARTY"
        Me.MODULE_FILTER_DEV_3RDPARTY.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_3RDPARTY.Text = "3rd Party Developers"
        '
        'MODULE_FILTER_DEV_AERGES
        '
        Me.MODULE_FILTER_DEV_AERGES.Checked = True
        Me.MODULE_FILTER_DEV_AERGES.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_AERGES.Name = "MODULE_FILTER_DEV_AERGES"
        Me.MODULE_FILTER_DEV_AERGES.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_AERGES.Text = "Aerges"
        '
        'MODULE_FILTER_DEV_AVIODEV
        '
        Me.MODULE_FILTER_DEV_AVIODEV.Checked = True
        Me.MODULE_FILTER_DEV_AVIODEV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_AVIODEV.Name = "MODULE_FILTER_DEV_AVIODEV"
        Me.MODULE_FILTER_DEV_AVIODEV.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_AVIODEV.Text = "AvioDev"
        '
        'MODULE_FILTER_DEV_DEKA
        '
        Me.MODULE_FILTER_DEV_DEKA.Checked = True
        Me.MODULE_FILTER_DEV_DEKA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_DEKA.Name = "MODULE_FILTER_DEV_DEKA"
        Me.MODULE_FILTER_DEV_DEKA.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_DEKA.Text = "Deka Ironwork Simulations"
        '
        'MODULE_FILTER_DEV_HEATBLUR
        '
        Me.MODULE_FILTER_DEV_HEATBLUR.Checked = True
        Me.MODULE_FILTER_DEV_HEATBLUR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_HEATBLUR.Name = "MODULE_FILTER_DEV_HEATBLUR"
        Me.MODULE_FILTER_DEV_HEATBLUR.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_HEATBLUR.Text = "HeatBlur Simulations"
        '
        'MODULE_FILTER_DEV_INDIAFOXTECHO
        '
        Me.MODULE_FILTER_DEV_INDIAFOXTECHO.Checked = True
        Me.MODULE_FILTER_DEV_INDIAFOXTECHO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_INDIAFOXTECHO.Name = "MODULE_FILTER_DEV_INDIAFOXTECHO"
        Me.MODULE_FILTER_DEV_INDIAFOXTECHO.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_INDIAFOXTECHO.Text = "IndiaFoxtEcho"
        '
        'MODULE_FILTER_DEV_MAGNITUDE3
        '
        Me.MODULE_FILTER_DEV_MAGNITUDE3.Checked = True
        Me.MODULE_FILTER_DEV_MAGNITUDE3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_MAGNITUDE3.Name = "MODULE_FILTER_DEV_MAGNITUDE3"
        Me.MODULE_FILTER_DEV_MAGNITUDE3.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_MAGNITUDE3.Text = "Magnitude 3 LLC"
        '
        'MODULE_FILTER_DEV_OCTOPUSG
        '
        Me.MODULE_FILTER_DEV_OCTOPUSG.Checked = True
        Me.MODULE_FILTER_DEV_OCTOPUSG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_OCTOPUSG.Name = "MODULE_FILTER_DEV_OCTOPUSG"
        Me.MODULE_FILTER_DEV_OCTOPUSG.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_OCTOPUSG.Text = "Octopus G"
        '
        'MODULE_FILTER_DEV_ONRETECH
        '
        Me.MODULE_FILTER_DEV_ONRETECH.Checked = True
        Me.MODULE_FILTER_DEV_ONRETECH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_ONRETECH.Name = "MODULE_FILTER_DEV_ONRETECH"
        Me.MODULE_FILTER_DEV_ONRETECH.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_ONRETECH.Text = "OnReTech"
        '
        'MODULE_FILTER_DEV_POLYCHOP
        '
        Me.MODULE_FILTER_DEV_POLYCHOP.Checked = True
        Me.MODULE_FILTER_DEV_POLYCHOP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_POLYCHOP.Name = "MODULE_FILTER_DEV_POLYCHOP"
        Me.MODULE_FILTER_DEV_POLYCHOP.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_POLYCHOP.Text = "Polychop"
        '
        'MODULE_FILTER_DEV_RazBAM
        '
        Me.MODULE_FILTER_DEV_RazBAM.Checked = True
        Me.MODULE_FILTER_DEV_RazBAM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_RazBAM.Name = "MODULE_FILTER_DEV_RazBAM"
        Me.MODULE_FILTER_DEV_RazBAM.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_RazBAM.Text = "RazBAM Simulations"
        '
        'MODULE_FILTER_DEV_UGRA
        '
        Me.MODULE_FILTER_DEV_UGRA.Checked = True
        Me.MODULE_FILTER_DEV_UGRA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UGRA.Name = "MODULE_FILTER_DEV_UGRA"
        Me.MODULE_FILTER_DEV_UGRA.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_UGRA.Text = "UGRA Media"
        '
        'MODULE_FILTER_DEV_SEPARATOR_02
        '
        Me.MODULE_FILTER_DEV_SEPARATOR_02.Name = "MODULE_FILTER_DEV_SEPARATOR_02"
        Me.MODULE_FILTER_DEV_SEPARATOR_02.Size = New System.Drawing.Size(239, 6)
        '
        'MODULE_FILTER_DEV_UNL_UNLICENSED
        '
        Me.MODULE_FILTER_DEV_UNL_UNLICENSED.Enabled = False
        Me.MODULE_FILTER_DEV_UNL_UNLICENSED.Name = "MODULE_FILTER_DEV_UNL_UNLICENSED"
        Me.MODULE_FILTER_DEV_UNL_UNLICENSED.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_UNL_UNLICENSED.Text = "Unlicensed Developers"
        '
        'MODULE_FILTER_DEV_UNL_CIRIBOB
        '
        Me.MODULE_FILTER_DEV_UNL_CIRIBOB.Checked = True
        Me.MODULE_FILTER_DEV_UNL_CIRIBOB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UNL_CIRIBOB.Name = "MODULE_FILTER_DEV_UNL_CIRIBOB"
        Me.MODULE_FILTER_DEV_UNL_CIRIBOB.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_UNL_CIRIBOB.Text = "Ciribob"
        '
        'MODULE_FILTER_DEV_UNL_COMMUNITY
        '
        Me.MODULE_FILTER_DEV_UNL_COMMUNITY.Checked = True
        Me.MODULE_FILTER_DEV_UNL_COMMUNITY.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UNL_COMMUNITY.Name = "MODULE_FILTER_DEV_UNL_COMMUNITY"
        Me.MODULE_FILTER_DEV_UNL_COMMUNITY.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_UNL_COMMUNITY.Text = "DCS Community Teams"
        '
        'MODULE_FILTER_DEV_UNL_RAIA
        '
        Me.MODULE_FILTER_DEV_UNL_RAIA.Checked = True
        Me.MODULE_FILTER_DEV_UNL_RAIA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UNL_RAIA.Name = "MODULE_FILTER_DEV_UNL_RAIA"
        Me.MODULE_FILTER_DEV_UNL_RAIA.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_UNL_RAIA.Text = "Raia Software"
        '
        'MODULE_FILTER_DEV_UNL_VNAO
        '
        Me.MODULE_FILTER_DEV_UNL_VNAO.Checked = True
        Me.MODULE_FILTER_DEV_UNL_VNAO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UNL_VNAO.Name = "MODULE_FILTER_DEV_UNL_VNAO"
        Me.MODULE_FILTER_DEV_UNL_VNAO.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_UNL_VNAO.Text = "VNAO Simulations"
        '
        'MODULE_FILTER_DEV_SEPARATOR_03
        '
        Me.MODULE_FILTER_DEV_SEPARATOR_03.Name = "MODULE_FILTER_DEV_SEPARATOR_03"
        Me.MODULE_FILTER_DEV_SEPARATOR_03.Size = New System.Drawing.Size(239, 6)
        '
        'MODULE_FILTER_DEV_UNL_DISCONTINUED
        '
        Me.MODULE_FILTER_DEV_UNL_DISCONTINUED.Enabled = False
        Me.MODULE_FILTER_DEV_UNL_DISCONTINUED.Name = "MODULE_FILTER_DEV_UNL_DISCONTINUED"
        Me.MODULE_FILTER_DEV_UNL_DISCONTINUED.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_UNL_DISCONTINUED.Text = "Discontinued Developers"
        '
        'MODULE_FILTER_DEV_UNL_VEAO
        '
        Me.MODULE_FILTER_DEV_UNL_VEAO.Checked = True
        Me.MODULE_FILTER_DEV_UNL_VEAO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UNL_VEAO.Name = "MODULE_FILTER_DEV_UNL_VEAO"
        Me.MODULE_FILTER_DEV_UNL_VEAO.Size = New System.Drawing.Size(242, 24)
        Me.MODULE_FILTER_DEV_UNL_VEAO.Text = "VEAO Simulations"
        '
        'MODULE_FILTER_CLASS
        '
        Me.MODULE_FILTER_CLASS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_FILTER_TYPE_STUNT, Me.MODULE_FILTER_TYPE_TRAIN, Me.MODULE_FILTER_TYPE_LTATTACK, Me.MODULE_FILTER_TYPE_ATTACK, Me.MODULE_FILTER_TYPE_FIGHTER, Me.MODULE_FILTER_TYPE_BOMBER, Me.MODULE_FILTER_TYPE_MULTI, Me.MODULE_FILTER_TYPE_SCOUT, Me.MODULE_FILTER_TYPE_GUNSHIP, Me.MODULE_FILTER_TYPE_UTILITY})
        Me.MODULE_FILTER_CLASS.Name = "MODULE_FILTER_CLASS"
        Me.MODULE_FILTER_CLASS.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_CLASS.Text = "By Module Class"
        Me.MODULE_FILTER_CLASS.ToolTipText = "Filter Modules by Class"
        '
        'MODULE_FILTER_TYPE_STUNT
        '
        Me.MODULE_FILTER_TYPE_STUNT.Checked = True
        Me.MODULE_FILTER_TYPE_STUNT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_STUNT.Name = "MODULE_FILTER_TYPE_STUNT"
        Me.MODULE_FILTER_TYPE_STUNT.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_STUNT.Text = "Aerobatic"
        '
        'MODULE_FILTER_TYPE_TRAIN
        '
        Me.MODULE_FILTER_TYPE_TRAIN.Checked = True
        Me.MODULE_FILTER_TYPE_TRAIN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_TRAIN.Name = "MODULE_FILTER_TYPE_TRAIN"
        Me.MODULE_FILTER_TYPE_TRAIN.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_TRAIN.Text = "Trainer"
        '
        'MODULE_FILTER_TYPE_LTATTACK
        '
        Me.MODULE_FILTER_TYPE_LTATTACK.Checked = True
        Me.MODULE_FILTER_TYPE_LTATTACK.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_LTATTACK.Name = "MODULE_FILTER_TYPE_LTATTACK"
        Me.MODULE_FILTER_TYPE_LTATTACK.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_LTATTACK.Text = "Light Attack"
        '
        'MODULE_FILTER_TYPE_ATTACK
        '
        Me.MODULE_FILTER_TYPE_ATTACK.Checked = True
        Me.MODULE_FILTER_TYPE_ATTACK.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_ATTACK.Name = "MODULE_FILTER_TYPE_ATTACK"
        Me.MODULE_FILTER_TYPE_ATTACK.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_ATTACK.Text = "Attack"
        '
        'MODULE_FILTER_TYPE_FIGHTER
        '
        Me.MODULE_FILTER_TYPE_FIGHTER.Checked = True
        Me.MODULE_FILTER_TYPE_FIGHTER.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_FIGHTER.Name = "MODULE_FILTER_TYPE_FIGHTER"
        Me.MODULE_FILTER_TYPE_FIGHTER.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_FIGHTER.Text = "Fighter"
        '
        'MODULE_FILTER_TYPE_BOMBER
        '
        Me.MODULE_FILTER_TYPE_BOMBER.Checked = True
        Me.MODULE_FILTER_TYPE_BOMBER.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_BOMBER.Name = "MODULE_FILTER_TYPE_BOMBER"
        Me.MODULE_FILTER_TYPE_BOMBER.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_BOMBER.Text = "Bomber"
        '
        'MODULE_FILTER_TYPE_MULTI
        '
        Me.MODULE_FILTER_TYPE_MULTI.Checked = True
        Me.MODULE_FILTER_TYPE_MULTI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_MULTI.Name = "MODULE_FILTER_TYPE_MULTI"
        Me.MODULE_FILTER_TYPE_MULTI.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_MULTI.Text = "Multirole"
        '
        'MODULE_FILTER_TYPE_SCOUT
        '
        Me.MODULE_FILTER_TYPE_SCOUT.Checked = True
        Me.MODULE_FILTER_TYPE_SCOUT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_SCOUT.Name = "MODULE_FILTER_TYPE_SCOUT"
        Me.MODULE_FILTER_TYPE_SCOUT.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_SCOUT.Text = "Scout"
        '
        'MODULE_FILTER_TYPE_GUNSHIP
        '
        Me.MODULE_FILTER_TYPE_GUNSHIP.Checked = True
        Me.MODULE_FILTER_TYPE_GUNSHIP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_GUNSHIP.Name = "MODULE_FILTER_TYPE_GUNSHIP"
        Me.MODULE_FILTER_TYPE_GUNSHIP.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_GUNSHIP.Text = "Utility / Gunship"
        '
        'MODULE_FILTER_TYPE_UTILITY
        '
        Me.MODULE_FILTER_TYPE_UTILITY.Checked = True
        Me.MODULE_FILTER_TYPE_UTILITY.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_UTILITY.Name = "MODULE_FILTER_TYPE_UTILITY"
        Me.MODULE_FILTER_TYPE_UTILITY.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_UTILITY.Text = "Utility / Transport"
        '
        'MODULE_FILTER_SEPARATOR_01
        '
        Me.MODULE_FILTER_SEPARATOR_01.Name = "MODULE_FILTER_SEPARATOR_01"
        Me.MODULE_FILTER_SEPARATOR_01.Size = New System.Drawing.Size(263, 6)
        '
        'MODULE_FILTER_ERA
        '
        Me.MODULE_FILTER_ERA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_FILTER_ERA_HISTORIC, Me.MODULE_FILTER_ERA_EARLYJET, Me.MODULE_FILTER_ERA_MODERN})
        Me.MODULE_FILTER_ERA.Name = "MODULE_FILTER_ERA"
        Me.MODULE_FILTER_ERA.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_ERA.Text = "By Module / Campaign Era"
        Me.MODULE_FILTER_ERA.ToolTipText = "Filter Campaigns / Modules by Era"
        '
        'MODULE_FILTER_ERA_HISTORIC
        '
        Me.MODULE_FILTER_ERA_HISTORIC.Checked = True
        Me.MODULE_FILTER_ERA_HISTORIC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_ERA_HISTORIC.Name = "MODULE_FILTER_ERA_HISTORIC"
        Me.MODULE_FILTER_ERA_HISTORIC.Size = New System.Drawing.Size(241, 24)
        Me.MODULE_FILTER_ERA_HISTORIC.Text = "World War II (1939-1945)"
        '
        'MODULE_FILTER_ERA_EARLYJET
        '
        Me.MODULE_FILTER_ERA_EARLYJET.Checked = True
        Me.MODULE_FILTER_ERA_EARLYJET.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_ERA_EARLYJET.Name = "MODULE_FILTER_ERA_EARLYJET"
        Me.MODULE_FILTER_ERA_EARLYJET.Size = New System.Drawing.Size(241, 24)
        Me.MODULE_FILTER_ERA_EARLYJET.Text = "Post War Era (1945-1979)"
        '
        'MODULE_FILTER_ERA_MODERN
        '
        Me.MODULE_FILTER_ERA_MODERN.Checked = True
        Me.MODULE_FILTER_ERA_MODERN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_ERA_MODERN.Name = "MODULE_FILTER_ERA_MODERN"
        Me.MODULE_FILTER_ERA_MODERN.Size = New System.Drawing.Size(241, 24)
        Me.MODULE_FILTER_ERA_MODERN.Text = "Digital Age (1980-Present)"
        '
        'MODULE_FILTER_SEPARATOR_02
        '
        Me.MODULE_FILTER_SEPARATOR_02.Name = "MODULE_FILTER_SEPARATOR_02"
        Me.MODULE_FILTER_SEPARATOR_02.Size = New System.Drawing.Size(263, 6)
        '
        'CAMPAIGN_FILTER_DEVELOPER
        '
        Me.CAMPAIGN_FILTER_DEVELOPER.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_FILTER_CPNDEV_ED, Me.MODULE_FILTER_CPNDEV_LAIVYNAS, Me.ToolStripSeparator2, Me.MODULE_FILTER_CPNDEV_373, Me.MODULE_FILTER_CPNDEV_A600, Me.MODULE_FILTER_CPNDEV_ARM, Me.MODULE_FILTER_CPNDEV_B633, Me.MODULE_FILTER_CPNDEV_BD, Me.MODULE_FILTER_CPNDEV_BUNYAP, Me.MODULE_FILTER_CPNDEV_BW, Me.MODULE_FILTER_CPNDEV_CKS, Me.MODULE_FILTER_CPNDEV_EAG86, Me.MODULE_FILTER_CPNDEV_GP, Me.MODULE_FILTER_CPNDEV_INV, Me.MODULE_FILTER_CPNDEV_LLHMD, Me.MODULE_FILTER_CPNDEV_MF, Me.MODULE_FILTER_CPNDEV_R79, Me.MODULE_FILTER_CPNDEV_REF, Me.MODULE_FILTER_CPNDEV_SORELRO, Me.MODULE_FILTER_CPNDEV_SS, Me.MODULE_FILTER_CPNDEV_SAND, Me.MODULE_FILTER_CPNDEV_LG})
        Me.CAMPAIGN_FILTER_DEVELOPER.Name = "CAMPAIGN_FILTER_DEVELOPER"
        Me.CAMPAIGN_FILTER_DEVELOPER.Size = New System.Drawing.Size(266, 24)
        Me.CAMPAIGN_FILTER_DEVELOPER.Text = "By Campaign Developer"
        Me.CAMPAIGN_FILTER_DEVELOPER.ToolTipText = "Filter Campaigns by Developer"
        '
        'MODULE_FILTER_CPNDEV_ED
        '
        Me.MODULE_FILTER_CPNDEV_ED.Checked = True
        Me.MODULE_FILTER_CPNDEV_ED.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_ED.Name = "MODULE_FILTER_CPNDEV_ED"
        Me.MODULE_FILTER_CPNDEV_ED.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_ED.Text = "Eagle Dynamics"
        '
        'MODULE_FILTER_CPNDEV_LAIVYNAS
        '
        Me.MODULE_FILTER_CPNDEV_LAIVYNAS.Checked = True
        Me.MODULE_FILTER_CPNDEV_LAIVYNAS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_LAIVYNAS.Name = "MODULE_FILTER_CPNDEV_LAIVYNAS"
        Me.MODULE_FILTER_CPNDEV_LAIVYNAS.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_LAIVYNAS.Text = "Laivynas"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(218, 6)
        '
        'MODULE_FILTER_CPNDEV_373
        '
        Me.MODULE_FILTER_CPNDEV_373.Checked = True
        Me.MODULE_FILTER_CPNDEV_373.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_373.Name = "MODULE_FILTER_CPNDEV_373"
        Me.MODULE_FILTER_CPNDEV_373.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_373.Text = "SquadronPilot_01"
        '
        'MODULE_FILTER_CPNDEV_A600
        '
        Me.MODULE_FILTER_CPNDEV_A600.Checked = True
        Me.MODULE_FILTER_CPNDEV_A600.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_A600.Name = "MODULE_FILTER_CPNDEV_A600"
        Me.MODULE_FILTER_CPNDEV_A600.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_A600.Text = "Apache 600"
        '
        'MODULE_FILTER_CPNDEV_ARM
        '
        Me.MODULE_FILTER_CPNDEV_ARM.Checked = True
        Me.MODULE_FILTER_CPNDEV_ARM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_ARM.Name = "MODULE_FILTER_CPNDEV_ARM"
        Me.MODULE_FILTER_CPNDEV_ARM.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_ARM.Text = "Jordan Sample"
        '
        'MODULE_FILTER_CPNDEV_B633
        '
        Me.MODULE_FILTER_CPNDEV_B633.Checked = True
        Me.MODULE_FILTER_CPNDEV_B633.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_B633.Name = "MODULE_FILTER_CPNDEV_B633"
        Me.MODULE_FILTER_CPNDEV_B633.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_B633.Text = "Badger 633"
        '
        'MODULE_FILTER_CPNDEV_BD
        '
        Me.MODULE_FILTER_CPNDEV_BD.Checked = True
        Me.MODULE_FILTER_CPNDEV_BD.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_BD.Name = "MODULE_FILTER_CPNDEV_BD"
        Me.MODULE_FILTER_CPNDEV_BD.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_BD.Text = "Baltic Dragon"
        '
        'MODULE_FILTER_CPNDEV_BUNYAP
        '
        Me.MODULE_FILTER_CPNDEV_BUNYAP.Checked = True
        Me.MODULE_FILTER_CPNDEV_BUNYAP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_BUNYAP.Name = "MODULE_FILTER_CPNDEV_BUNYAP"
        Me.MODULE_FILTER_CPNDEV_BUNYAP.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_BUNYAP.Text = "Bunyap Sims"
        '
        'MODULE_FILTER_CPNDEV_BW
        '
        Me.MODULE_FILTER_CPNDEV_BW.Checked = True
        Me.MODULE_FILTER_CPNDEV_BW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_BW.Name = "MODULE_FILTER_CPNDEV_BW"
        Me.MODULE_FILTER_CPNDEV_BW.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_BW.Text = "B.W. Campaigns"
        '
        'MODULE_FILTER_CPNDEV_CKS
        '
        Me.MODULE_FILTER_CPNDEV_CKS.Checked = True
        Me.MODULE_FILTER_CPNDEV_CKS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_CKS.Name = "MODULE_FILTER_CPNDEV_CKS"
        Me.MODULE_FILTER_CPNDEV_CKS.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_CKS.Text = "Combat King Sims"
        '
        'MODULE_FILTER_CPNDEV_EAG86
        '
        Me.MODULE_FILTER_CPNDEV_EAG86.Checked = True
        Me.MODULE_FILTER_CPNDEV_EAG86.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_EAG86.Name = "MODULE_FILTER_CPNDEV_EAG86"
        Me.MODULE_FILTER_CPNDEV_EAG86.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_EAG86.Text = "Eagle 86"
        '
        'MODULE_FILTER_CPNDEV_GP
        '
        Me.MODULE_FILTER_CPNDEV_GP.Checked = True
        Me.MODULE_FILTER_CPNDEV_GP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_GP.Name = "MODULE_FILTER_CPNDEV_GP"
        Me.MODULE_FILTER_CPNDEV_GP.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_GP.Text = "Ground Pounder Sims"
        '
        'MODULE_FILTER_CPNDEV_INV
        '
        Me.MODULE_FILTER_CPNDEV_INV.Checked = True
        Me.MODULE_FILTER_CPNDEV_INV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_INV.Name = "MODULE_FILTER_CPNDEV_INV"
        Me.MODULE_FILTER_CPNDEV_INV.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_INV.Text = "Inverted"
        '
        'MODULE_FILTER_CPNDEV_LLHMD
        '
        Me.MODULE_FILTER_CPNDEV_LLHMD.Checked = True
        Me.MODULE_FILTER_CPNDEV_LLHMD.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_LLHMD.Name = "MODULE_FILTER_CPNDEV_LLHMD"
        Me.MODULE_FILTER_CPNDEV_LLHMD.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_LLHMD.Text = "Low Level Heaven M.D."
        '
        'MODULE_FILTER_CPNDEV_MF
        '
        Me.MODULE_FILTER_CPNDEV_MF.Checked = True
        Me.MODULE_FILTER_CPNDEV_MF.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_MF.Name = "MODULE_FILTER_CPNDEV_MF"
        Me.MODULE_FILTER_CPNDEV_MF.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_MF.Text = "Maple Flag"
        '
        'MODULE_FILTER_CPNDEV_R79
        '
        Me.MODULE_FILTER_CPNDEV_R79.Checked = True
        Me.MODULE_FILTER_CPNDEV_R79.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_R79.Name = "MODULE_FILTER_CPNDEV_R79"
        Me.MODULE_FILTER_CPNDEV_R79.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_R79.Text = "Ranger 79"
        '
        'MODULE_FILTER_CPNDEV_REF
        '
        Me.MODULE_FILTER_CPNDEV_REF.Checked = True
        Me.MODULE_FILTER_CPNDEV_REF.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_REF.Name = "MODULE_FILTER_CPNDEV_REF"
        Me.MODULE_FILTER_CPNDEV_REF.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_REF.Text = "Reflected Sims"
        '
        'MODULE_FILTER_CPNDEV_SORELRO
        '
        Me.MODULE_FILTER_CPNDEV_SORELRO.Checked = True
        Me.MODULE_FILTER_CPNDEV_SORELRO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_SORELRO.Name = "MODULE_FILTER_CPNDEV_SORELRO"
        Me.MODULE_FILTER_CPNDEV_SORELRO.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_SORELRO.Text = "Sorelro"
        '
        'MODULE_FILTER_CPNDEV_SS
        '
        Me.MODULE_FILTER_CPNDEV_SS.Checked = True
        Me.MODULE_FILTER_CPNDEV_SS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_SS.Name = "MODULE_FILTER_CPNDEV_SS"
        Me.MODULE_FILTER_CPNDEV_SS.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_SS.Text = "Stone Sky"
        '
        'MODULE_FILTER_CPNDEV_SAND
        '
        Me.MODULE_FILTER_CPNDEV_SAND.Checked = True
        Me.MODULE_FILTER_CPNDEV_SAND.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_SAND.Name = "MODULE_FILTER_CPNDEV_SAND"
        Me.MODULE_FILTER_CPNDEV_SAND.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_SAND.Text = "Sandman Sims"
        '
        'MODULE_FILTER_CPNDEV_LG
        '
        Me.MODULE_FILTER_CPNDEV_LG.Checked = True
        Me.MODULE_FILTER_CPNDEV_LG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNDEV_LG.Name = "MODULE_FILTER_CPNDEV_LG"
        Me.MODULE_FILTER_CPNDEV_LG.Size = New System.Drawing.Size(221, 24)
        Me.MODULE_FILTER_CPNDEV_LG.Text = "Looking Glass"
        '
        'CAMPAIGN_FILTER_THEATER
        '
        Me.CAMPAIGN_FILTER_THEATER.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_FILTER_CPNTRN_CAUCASUS, Me.MODULE_FILTER_CPNTRN_NTTR, Me.MODULE_FILTER_CPNTRN_PG, Me.MODULE_FILTER_CPNTRN_SYRIA, Me.MODULE_FILTER_CPNTRN_MARIANAS, Me.MODULE_FILTER_CPNTRN_SA, Me.MODULE_FILTER_CPNTRN_NORMANDY, Me.MODULE_FILTER_CPNTRN_CHANNEL})
        Me.CAMPAIGN_FILTER_THEATER.Name = "CAMPAIGN_FILTER_THEATER"
        Me.CAMPAIGN_FILTER_THEATER.Size = New System.Drawing.Size(266, 24)
        Me.CAMPAIGN_FILTER_THEATER.Text = "By Campaign Theater"
        Me.CAMPAIGN_FILTER_THEATER.ToolTipText = "Filter Campaigns by Theater"
        '
        'MODULE_FILTER_CPNTRN_CAUCASUS
        '
        Me.MODULE_FILTER_CPNTRN_CAUCASUS.Checked = True
        Me.MODULE_FILTER_CPNTRN_CAUCASUS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNTRN_CAUCASUS.Name = "MODULE_FILTER_CPNTRN_CAUCASUS"
        Me.MODULE_FILTER_CPNTRN_CAUCASUS.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_CPNTRN_CAUCASUS.Text = "DCS: Caucasus"
        '
        'MODULE_FILTER_CPNTRN_NTTR
        '
        Me.MODULE_FILTER_CPNTRN_NTTR.Checked = True
        Me.MODULE_FILTER_CPNTRN_NTTR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNTRN_NTTR.Name = "MODULE_FILTER_CPNTRN_NTTR"
        Me.MODULE_FILTER_CPNTRN_NTTR.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_CPNTRN_NTTR.Text = "DCS: Nevada / NTTR"
        '
        'MODULE_FILTER_CPNTRN_PG
        '
        Me.MODULE_FILTER_CPNTRN_PG.Checked = True
        Me.MODULE_FILTER_CPNTRN_PG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNTRN_PG.Name = "MODULE_FILTER_CPNTRN_PG"
        Me.MODULE_FILTER_CPNTRN_PG.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_CPNTRN_PG.Text = "DCS: Persian Gulf"
        '
        'MODULE_FILTER_CPNTRN_SYRIA
        '
        Me.MODULE_FILTER_CPNTRN_SYRIA.Checked = True
        Me.MODULE_FILTER_CPNTRN_SYRIA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNTRN_SYRIA.Name = "MODULE_FILTER_CPNTRN_SYRIA"
        Me.MODULE_FILTER_CPNTRN_SYRIA.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_CPNTRN_SYRIA.Text = "DCS: Syria"
        '
        'MODULE_FILTER_CPNTRN_MARIANAS
        '
        Me.MODULE_FILTER_CPNTRN_MARIANAS.Checked = True
        Me.MODULE_FILTER_CPNTRN_MARIANAS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNTRN_MARIANAS.Name = "MODULE_FILTER_CPNTRN_MARIANAS"
        Me.MODULE_FILTER_CPNTRN_MARIANAS.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_CPNTRN_MARIANAS.Text = "DCS: Mariana Islands"
        '
        'MODULE_FILTER_CPNTRN_SA
        '
        Me.MODULE_FILTER_CPNTRN_SA.Checked = True
        Me.MODULE_FILTER_CPNTRN_SA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNTRN_SA.Name = "MODULE_FILTER_CPNTRN_SA"
        Me.MODULE_FILTER_CPNTRN_SA.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_CPNTRN_SA.Text = "DCS: South Atlantic / Falklands"
        '
        'MODULE_FILTER_CPNTRN_NORMANDY
        '
        Me.MODULE_FILTER_CPNTRN_NORMANDY.Checked = True
        Me.MODULE_FILTER_CPNTRN_NORMANDY.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNTRN_NORMANDY.Name = "MODULE_FILTER_CPNTRN_NORMANDY"
        Me.MODULE_FILTER_CPNTRN_NORMANDY.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_CPNTRN_NORMANDY.Text = "DCS: Normandy"
        '
        'MODULE_FILTER_CPNTRN_CHANNEL
        '
        Me.MODULE_FILTER_CPNTRN_CHANNEL.Checked = True
        Me.MODULE_FILTER_CPNTRN_CHANNEL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNTRN_CHANNEL.Name = "MODULE_FILTER_CPNTRN_CHANNEL"
        Me.MODULE_FILTER_CPNTRN_CHANNEL.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_CPNTRN_CHANNEL.Text = "DCS: The Channel"
        '
        'CAMPAIGN_FILTER_AIRCRAFT
        '
        Me.CAMPAIGN_FILTER_AIRCRAFT.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_FILTER_CPNAC_F15C, Me.MODULE_FILTER_CPNAC_SU27, Me.MODULE_FILTER_CPNAC_A10C, Me.MODULE_FILTER_CPNAC_AH64D, Me.MODULE_FILTER_CPNAC_AJS37, Me.MODULE_FILTER_CPNAC_AV8B, Me.MODULE_FILTER_CPNAC_BF109K4, Me.MODULE_FILTER_CPNAC_F14, Me.MODULE_FILTER_CPNAC_F16C, Me.MODULE_FILTER_CPNAC_F18C, Me.MODULE_FILTER_CPNAC_F5E, Me.MODULE_FILTER_CPNAC_F86F, Me.MODULE_FILTER_CPNAC_FW190A8, Me.MODULE_FILTER_CPNAC_JF17, Me.MODULE_FILTER_CPNAC_KA50, Me.MODULE_FILTER_CPNAC_L39, Me.MODULE_FILTER_CPNAC_M2K, Me.MODULE_FILTER_CPNAC_MIG21, Me.MODULE_FILTER_CPNAC_MI8, Me.MODULE_FILTER_CPNAC_MOSQUITO, Me.MODULE_FILTER_CPNAC_P47D, Me.MODULE_FILTER_CPNAC_P51D, Me.MODULE_FILTER_CPNAC_SPIT, Me.MODULE_FILTER_CPNAC_UH1H, Me.MODULE_FILTER_CPNAC_MULTI_01, Me.MODULE_FILTER_CPNAC_MULTI_02, Me.MODULE_FILTER_CPNAC_MULTI_03, Me.MODULE_FILTER_CPNAC_CA})
        Me.CAMPAIGN_FILTER_AIRCRAFT.Name = "CAMPAIGN_FILTER_AIRCRAFT"
        Me.CAMPAIGN_FILTER_AIRCRAFT.Size = New System.Drawing.Size(266, 24)
        Me.CAMPAIGN_FILTER_AIRCRAFT.Text = "By Campaign Aircraft"
        Me.CAMPAIGN_FILTER_AIRCRAFT.ToolTipText = "Filter Campaigns by Aircraft"
        '
        'MODULE_FILTER_CPNAC_F15C
        '
        Me.MODULE_FILTER_CPNAC_F15C.Checked = True
        Me.MODULE_FILTER_CPNAC_F15C.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_F15C.Name = "MODULE_FILTER_CPNAC_F15C"
        Me.MODULE_FILTER_CPNAC_F15C.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_F15C.Text = "FC3: F-15C Eagle"
        '
        'MODULE_FILTER_CPNAC_SU27
        '
        Me.MODULE_FILTER_CPNAC_SU27.Checked = True
        Me.MODULE_FILTER_CPNAC_SU27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_SU27.Name = "MODULE_FILTER_CPNAC_SU27"
        Me.MODULE_FILTER_CPNAC_SU27.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_SU27.Text = "FC3: Su-27 Flanker"
        '
        'MODULE_FILTER_CPNAC_A10C
        '
        Me.MODULE_FILTER_CPNAC_A10C.Checked = True
        Me.MODULE_FILTER_CPNAC_A10C.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_A10C.Name = "MODULE_FILTER_CPNAC_A10C"
        Me.MODULE_FILTER_CPNAC_A10C.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_A10C.Text = "DCS: A-10C Warthog"
        '
        'MODULE_FILTER_CPNAC_AH64D
        '
        Me.MODULE_FILTER_CPNAC_AH64D.Checked = True
        Me.MODULE_FILTER_CPNAC_AH64D.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_AH64D.Name = "MODULE_FILTER_CPNAC_AH64D"
        Me.MODULE_FILTER_CPNAC_AH64D.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_AH64D.Text = "DCS: AH-64D Apache"
        '
        'MODULE_FILTER_CPNAC_AJS37
        '
        Me.MODULE_FILTER_CPNAC_AJS37.Checked = True
        Me.MODULE_FILTER_CPNAC_AJS37.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_AJS37.Name = "MODULE_FILTER_CPNAC_AJS37"
        Me.MODULE_FILTER_CPNAC_AJS37.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_AJS37.Text = "DCS: AJS-37 Viggen"
        '
        'MODULE_FILTER_CPNAC_AV8B
        '
        Me.MODULE_FILTER_CPNAC_AV8B.Checked = True
        Me.MODULE_FILTER_CPNAC_AV8B.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_AV8B.Name = "MODULE_FILTER_CPNAC_AV8B"
        Me.MODULE_FILTER_CPNAC_AV8B.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_AV8B.Text = "DCS: AV-8B Harrier II"
        '
        'MODULE_FILTER_CPNAC_BF109K4
        '
        Me.MODULE_FILTER_CPNAC_BF109K4.Checked = True
        Me.MODULE_FILTER_CPNAC_BF109K4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_BF109K4.Name = "MODULE_FILTER_CPNAC_BF109K4"
        Me.MODULE_FILTER_CPNAC_BF109K4.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_BF109K4.Text = "DCS: Bf-109K4 Kurfürst"
        '
        'MODULE_FILTER_CPNAC_F14
        '
        Me.MODULE_FILTER_CPNAC_F14.Checked = True
        Me.MODULE_FILTER_CPNAC_F14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_F14.Name = "MODULE_FILTER_CPNAC_F14"
        Me.MODULE_FILTER_CPNAC_F14.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_F14.Text = "DCS: F-14A/B Tomcat"
        '
        'MODULE_FILTER_CPNAC_F16C
        '
        Me.MODULE_FILTER_CPNAC_F16C.Checked = True
        Me.MODULE_FILTER_CPNAC_F16C.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_F16C.Name = "MODULE_FILTER_CPNAC_F16C"
        Me.MODULE_FILTER_CPNAC_F16C.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_F16C.Text = "DCS: F-16C Viper"
        '
        'MODULE_FILTER_CPNAC_F18C
        '
        Me.MODULE_FILTER_CPNAC_F18C.Checked = True
        Me.MODULE_FILTER_CPNAC_F18C.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_F18C.Name = "MODULE_FILTER_CPNAC_F18C"
        Me.MODULE_FILTER_CPNAC_F18C.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_F18C.Text = "DCS: F/A-18C Hornet"
        '
        'MODULE_FILTER_CPNAC_F5E
        '
        Me.MODULE_FILTER_CPNAC_F5E.Checked = True
        Me.MODULE_FILTER_CPNAC_F5E.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_F5E.Name = "MODULE_FILTER_CPNAC_F5E"
        Me.MODULE_FILTER_CPNAC_F5E.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_F5E.Text = "DCS: F-5E Tiger II"
        '
        'MODULE_FILTER_CPNAC_F86F
        '
        Me.MODULE_FILTER_CPNAC_F86F.Checked = True
        Me.MODULE_FILTER_CPNAC_F86F.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_F86F.Name = "MODULE_FILTER_CPNAC_F86F"
        Me.MODULE_FILTER_CPNAC_F86F.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_F86F.Text = "DCS: F-86F Sabre"
        '
        'MODULE_FILTER_CPNAC_FW190A8
        '
        Me.MODULE_FILTER_CPNAC_FW190A8.Checked = True
        Me.MODULE_FILTER_CPNAC_FW190A8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_FW190A8.Name = "MODULE_FILTER_CPNAC_FW190A8"
        Me.MODULE_FILTER_CPNAC_FW190A8.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_FW190A8.Text = "DCS: FW-190A8 Anton"
        '
        'MODULE_FILTER_CPNAC_JF17
        '
        Me.MODULE_FILTER_CPNAC_JF17.Checked = True
        Me.MODULE_FILTER_CPNAC_JF17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_JF17.Name = "MODULE_FILTER_CPNAC_JF17"
        Me.MODULE_FILTER_CPNAC_JF17.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_JF17.Text = "DCS: JF-17 Thunder"
        '
        'MODULE_FILTER_CPNAC_KA50
        '
        Me.MODULE_FILTER_CPNAC_KA50.Checked = True
        Me.MODULE_FILTER_CPNAC_KA50.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_KA50.Name = "MODULE_FILTER_CPNAC_KA50"
        Me.MODULE_FILTER_CPNAC_KA50.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_KA50.Text = "DCS: KA-50 Hokum A"
        '
        'MODULE_FILTER_CPNAC_L39
        '
        Me.MODULE_FILTER_CPNAC_L39.Checked = True
        Me.MODULE_FILTER_CPNAC_L39.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_L39.Name = "MODULE_FILTER_CPNAC_L39"
        Me.MODULE_FILTER_CPNAC_L39.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_L39.Text = "DCS: L-39ZA Albatros"
        '
        'MODULE_FILTER_CPNAC_M2K
        '
        Me.MODULE_FILTER_CPNAC_M2K.Checked = True
        Me.MODULE_FILTER_CPNAC_M2K.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_M2K.Name = "MODULE_FILTER_CPNAC_M2K"
        Me.MODULE_FILTER_CPNAC_M2K.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_M2K.Text = "DCS: Mirage 2000C"
        '
        'MODULE_FILTER_CPNAC_MIG21
        '
        Me.MODULE_FILTER_CPNAC_MIG21.Checked = True
        Me.MODULE_FILTER_CPNAC_MIG21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_MIG21.Name = "MODULE_FILTER_CPNAC_MIG21"
        Me.MODULE_FILTER_CPNAC_MIG21.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_MIG21.Text = "DCS: MIG-21Bis Fishbed"
        '
        'MODULE_FILTER_CPNAC_MI8
        '
        Me.MODULE_FILTER_CPNAC_MI8.Checked = True
        Me.MODULE_FILTER_CPNAC_MI8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_MI8.Name = "MODULE_FILTER_CPNAC_MI8"
        Me.MODULE_FILTER_CPNAC_MI8.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_MI8.Text = "DCS: Mi-8MTV2 Hip"
        '
        'MODULE_FILTER_CPNAC_MOSQUITO
        '
        Me.MODULE_FILTER_CPNAC_MOSQUITO.Checked = True
        Me.MODULE_FILTER_CPNAC_MOSQUITO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_MOSQUITO.Name = "MODULE_FILTER_CPNAC_MOSQUITO"
        Me.MODULE_FILTER_CPNAC_MOSQUITO.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_MOSQUITO.Text = "DCS: Mosquito FB Mk. VI"
        '
        'MODULE_FILTER_CPNAC_P47D
        '
        Me.MODULE_FILTER_CPNAC_P47D.Checked = True
        Me.MODULE_FILTER_CPNAC_P47D.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_P47D.Name = "MODULE_FILTER_CPNAC_P47D"
        Me.MODULE_FILTER_CPNAC_P47D.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_P47D.Text = "DCS: P-47D Thunderbolt"
        '
        'MODULE_FILTER_CPNAC_P51D
        '
        Me.MODULE_FILTER_CPNAC_P51D.Checked = True
        Me.MODULE_FILTER_CPNAC_P51D.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_P51D.Name = "MODULE_FILTER_CPNAC_P51D"
        Me.MODULE_FILTER_CPNAC_P51D.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_P51D.Text = "DCS: P-51D Mustang"
        '
        'MODULE_FILTER_CPNAC_SPIT
        '
        Me.MODULE_FILTER_CPNAC_SPIT.Checked = True
        Me.MODULE_FILTER_CPNAC_SPIT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_SPIT.Name = "MODULE_FILTER_CPNAC_SPIT"
        Me.MODULE_FILTER_CPNAC_SPIT.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_SPIT.Text = "DCS: Spitfire LF Mk. IX"
        '
        'MODULE_FILTER_CPNAC_UH1H
        '
        Me.MODULE_FILTER_CPNAC_UH1H.Checked = True
        Me.MODULE_FILTER_CPNAC_UH1H.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_UH1H.Name = "MODULE_FILTER_CPNAC_UH1H"
        Me.MODULE_FILTER_CPNAC_UH1H.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_UH1H.Text = "DCS: UH-1H Huey"
        '
        'MODULE_FILTER_CPNAC_MULTI_01
        '
        Me.MODULE_FILTER_CPNAC_MULTI_01.Checked = True
        Me.MODULE_FILTER_CPNAC_MULTI_01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_MULTI_01.Name = "MODULE_FILTER_CPNAC_MULTI_01"
        Me.MODULE_FILTER_CPNAC_MULTI_01.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_MULTI_01.Text = "DCS: F-86F Sabre or DCS: MIG-15Bis Fagot"
        '
        'MODULE_FILTER_CPNAC_MULTI_02
        '
        Me.MODULE_FILTER_CPNAC_MULTI_02.Checked = True
        Me.MODULE_FILTER_CPNAC_MULTI_02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_MULTI_02.Name = "MODULE_FILTER_CPNAC_MULTI_02"
        Me.MODULE_FILTER_CPNAC_MULTI_02.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_MULTI_02.Text = "DCS: KA-50 Hokum A or DCS: Mi-8MTV2 Hip"
        '
        'MODULE_FILTER_CPNAC_MULTI_03
        '
        Me.MODULE_FILTER_CPNAC_MULTI_03.Checked = True
        Me.MODULE_FILTER_CPNAC_MULTI_03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_MULTI_03.Name = "MODULE_FILTER_CPNAC_MULTI_03"
        Me.MODULE_FILTER_CPNAC_MULTI_03.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_MULTI_03.Text = "DCS: UH-1H Huey or DCS: SA-342 Gazelle"
        '
        'MODULE_FILTER_CPNAC_CA
        '
        Me.MODULE_FILTER_CPNAC_CA.Checked = True
        Me.MODULE_FILTER_CPNAC_CA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CPNAC_CA.Name = "MODULE_FILTER_CPNAC_CA"
        Me.MODULE_FILTER_CPNAC_CA.Size = New System.Drawing.Size(358, 24)
        Me.MODULE_FILTER_CPNAC_CA.Text = "DCS: Combined Arms"
        '
        'MODULE_FILTER_SEPARATOR_03
        '
        Me.MODULE_FILTER_SEPARATOR_03.Name = "MODULE_FILTER_SEPARATOR_03"
        Me.MODULE_FILTER_SEPARATOR_03.Size = New System.Drawing.Size(263, 6)
        '
    End Sub

End Class
