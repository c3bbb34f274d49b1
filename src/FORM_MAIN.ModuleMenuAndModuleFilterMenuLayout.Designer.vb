Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart94()
        Me.HOME_PROGRESS_BAR_01.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.HOME_PROGRESS_BAR_01.TabIndex = 1370
        Me.HOME_PROGRESS_BAR_01.ThemeAuthor = "Narwin"
        Me.HOME_PROGRESS_BAR_01.ThemeName = "MetroLight"
        Me.HOME_PROGRESS_BAR_01.Value = 0
        '
        'MASTER_UPDATE_ALL_TIMER
        '
        Me.MASTER_UPDATE_ALL_TIMER.Interval = 1000
        '
        'MODULE_MAIN_MENU
        '
        Me.MODULE_MAIN_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.MODULE_MAIN_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_MENU_NAME, Me.MODULE_MENU_SEPARATOR_00, Me.MODULE_MENU_SELECT, Me.MODULE_MENU_INSTALL, Me.MODULE_MENU_UNINSTALL, Me.MODULE_MENU_SEPARATOR_01, Me.MODULE_MENU_MANUALS, Me.MODULE_MENU_SEPARATOR_02, Me.MODULE_MENU_EDSTORE, Me.MODULE_MENU_STEAM, Me.MODULE_MENU_SEPARATOR_03, Me.MODULE_MENU_TRAILER01})
        Me.MODULE_MAIN_MENU.Name = "ContextMenuStrip_MODULE_MENU"
        Me.MODULE_MAIN_MENU.Size = New System.Drawing.Size(252, 204)
        '
        'MODULE_MENU_NAME
        '
        Me.MODULE_MENU_NAME.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_MENU_NAME.Name = "MODULE_MENU_NAME"
        Me.MODULE_MENU_NAME.Size = New System.Drawing.Size(251, 22)
        Me.MODULE_MENU_NAME.Text = "MODULE_NAME"
        '
        'MODULE_MENU_SEPARATOR_00
        '
        Me.MODULE_MENU_SEPARATOR_00.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_MENU_SEPARATOR_00.Name = "MODULE_MENU_SEPARATOR_00"
        Me.MODULE_MENU_SEPARATOR_00.Size = New System.Drawing.Size(248, 6)
        '
        'MODULE_MENU_SELECT
        '
        Me.MODULE_MENU_SELECT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_MENU_SELECT.Image = My.Resources.Resources.ICON_SYSTRAY_BUILDS
        Me.MODULE_MENU_SELECT.Name = "MODULE_MENU_SELECT"
        Me.MODULE_MENU_SELECT.Size = New System.Drawing.Size(251, 22)
        Me.MODULE_MENU_SELECT.Text = "Multiple Module Select / Deselect"
        '
        'MODULE_MENU_INSTALL
        '
        Me.MODULE_MENU_INSTALL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_MENU_INSTALL.Image = My.Resources.Resources.MENU_ICONS_INSTALL
        Me.MODULE_MENU_INSTALL.Name = "MODULE_MENU_INSTALL"
        Me.MODULE_MENU_INSTALL.Size = New System.Drawing.Size(251, 22)
        Me.MODULE_MENU_INSTALL.Text = "MODULE_INSTALL"
        '
        'MODULE_MENU_UNINSTALL
        '
        Me.MODULE_MENU_UNINSTALL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_MENU_UNINSTALL.Image = My.Resources.Resources.MENU_ICONS_UNINSTALL
        Me.MODULE_MENU_UNINSTALL.Name = "MODULE_MENU_UNINSTALL"
        Me.MODULE_MENU_UNINSTALL.Size = New System.Drawing.Size(251, 22)
        Me.MODULE_MENU_UNINSTALL.Text = "MODULE_UNINSTALL"
        '
        'MODULE_MENU_SEPARATOR_01
        '
        Me.MODULE_MENU_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_MENU_SEPARATOR_01.Name = "MODULE_MENU_SEPARATOR_01"
        Me.MODULE_MENU_SEPARATOR_01.Size = New System.Drawing.Size(248, 6)
        '
        'MODULE_MENU_MANUALS
        '
        Me.MODULE_MENU_MANUALS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_MENU_MANUALS.Image = My.Resources.Resources.MENU_ICONS_MANUALS
        Me.MODULE_MENU_MANUALS.Name = "MODULE_MENU_MANUALS"
        Me.MODULE_MENU_MANUALS.Size = New System.Drawing.Size(251, 22)
        Me.MODULE_MENU_MANUALS.Text = "MODULE_MANUAL"
        '
        'MODULE_MENU_SEPARATOR_02
        '
        Me.MODULE_MENU_SEPARATOR_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_MENU_SEPARATOR_02.Name = "MODULE_MENU_SEPARATOR_02"
        Me.MODULE_MENU_SEPARATOR_02.Size = New System.Drawing.Size(248, 6)
        '
        'MODULE_MENU_EDSTORE
        '
        Me.MODULE_MENU_EDSTORE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_MENU_EDSTORE.Image = My.Resources.Resources.MENU_ICONS_SHOP
        Me.MODULE_MENU_EDSTORE.Name = "MODULE_MENU_EDSTORE"
        Me.MODULE_MENU_EDSTORE.Size = New System.Drawing.Size(251, 22)
        Me.MODULE_MENU_EDSTORE.Text = "MODULE_EDSHOP"
        '
        'MODULE_MENU_STEAM
        '
        Me.MODULE_MENU_STEAM.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_MENU_STEAM.Image = My.Resources.Resources.MENU_ICONS_STEAM
        Me.MODULE_MENU_STEAM.Name = "MODULE_MENU_STEAM"
        Me.MODULE_MENU_STEAM.Size = New System.Drawing.Size(251, 22)
        Me.MODULE_MENU_STEAM.Text = "MODULE_STEAM"
        '
        'MODULE_MENU_SEPARATOR_03
        '
        Me.MODULE_MENU_SEPARATOR_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_MENU_SEPARATOR_03.Name = "MODULE_MENU_SEPARATOR_03"
        Me.MODULE_MENU_SEPARATOR_03.Size = New System.Drawing.Size(248, 6)
        '
        'MODULE_MENU_TRAILER01
        '
        Me.MODULE_MENU_TRAILER01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_MENU_TRAILER01.Image = My.Resources.Resources.MENU_ICONS_YOUTUBE
        Me.MODULE_MENU_TRAILER01.Name = "MODULE_MENU_TRAILER01"
        Me.MODULE_MENU_TRAILER01.Size = New System.Drawing.Size(251, 22)
        Me.MODULE_MENU_TRAILER01.Text = "MODULE_TRAILER"
        '
        'APP_HOME_HEADER_LABEL
        '
        Me.APP_HOME_HEADER_LABEL.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APP_HOME_HEADER_LABEL.Location = New System.Drawing.Point(156, 5)
        Me.APP_HOME_HEADER_LABEL.Name = "APP_HOME_HEADER_LABEL"
        Me.APP_HOME_HEADER_LABEL.Size = New System.Drawing.Size(930, 21)
        Me.APP_HOME_HEADER_LABEL.TabIndex = 9909
        Me.APP_HOME_HEADER_LABEL.Text = "DCS UPDATER / LAUNCHER GUI UTILITY, VERSION: X.X.X.XX, BUILD: X.XX.XXXX." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'HOME_DIVIDER_000
        '
        Me.HOME_DIVIDER_000.IsDerivedStyle = True
        Me.HOME_DIVIDER_000.Location = New System.Drawing.Point(150, 121)
        Me.HOME_DIVIDER_000.Name = "HOME_DIVIDER_000"
        Me.HOME_DIVIDER_000.Orientation = MetroSet_UI.Enums.DividerStyle.Vertical
        Me.HOME_DIVIDER_000.Size = New System.Drawing.Size(4, 640)
        Me.HOME_DIVIDER_000.Style = MetroSet_UI.Enums.Style.Light
        Me.HOME_DIVIDER_000.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.HOME_DIVIDER_000.TabIndex = 9947
        Me.HOME_DIVIDER_000.TabStop = False
        Me.HOME_DIVIDER_000.ThemeAuthor = "Narwin"
        Me.HOME_DIVIDER_000.ThemeName = "MetroLight"
        Me.HOME_DIVIDER_000.Thickness = 1
        '
        'HOME_BUILD_HIGHLIGHT_RIGHT
        '
        Me.HOME_BUILD_HIGHLIGHT_RIGHT.AutoSize = True
        Me.HOME_BUILD_HIGHLIGHT_RIGHT.BackColor = System.Drawing.Color.Transparent
        Me.HOME_BUILD_HIGHLIGHT_RIGHT.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_BUILD_HIGHLIGHT_RIGHT.Location = New System.Drawing.Point(492, 133)
        Me.HOME_BUILD_HIGHLIGHT_RIGHT.Name = "HOME_BUILD_HIGHLIGHT_RIGHT"
        Me.HOME_BUILD_HIGHLIGHT_RIGHT.Size = New System.Drawing.Size(13, 90)
        Me.HOME_BUILD_HIGHLIGHT_RIGHT.TabIndex = 1562
        Me.HOME_BUILD_HIGHLIGHT_RIGHT.Text = "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌"
        Me.HOME_BUILD_HIGHLIGHT_RIGHT.Visible = False
        '
        'MASTER_PRESET_MENU_RENAME
        '
        Me.MASTER_PRESET_MENU_RENAME.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MASTER_PRESET_MENU_RENAME.Name = "MASTER_PRESET_MENU_RENAME"
        Me.MASTER_PRESET_MENU_RENAME.Size = New System.Drawing.Size(221, 22)
        Me.MASTER_PRESET_MENU_RENAME.Text = "Preset #1 | Rename Preset"
        Me.MASTER_PRESET_MENU_RENAME.ToolTipText = "Preset #1 | Rename Preset"
        '
        'MASTER_PRESET_MENU_RESTORE
        '
        Me.MASTER_PRESET_MENU_RESTORE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MASTER_PRESET_MENU_RESTORE.Name = "MASTER_PRESET_MENU_RESTORE"
        Me.MASTER_PRESET_MENU_RESTORE.Size = New System.Drawing.Size(221, 22)
        Me.MASTER_PRESET_MENU_RESTORE.Text = "Preset #1 | Restore Default Name"
        Me.MASTER_PRESET_MENU_RESTORE.ToolTipText = "Preset #1 | Restore Default Name"
        '
        'MASTER_PRESET_MENU
        '
        Me.MASTER_PRESET_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MASTER_PRESET_MENU_RENAME, Me.MASTER_PRESET_MENU_RESTORE})
        Me.MASTER_PRESET_MENU.Name = "ContextMenuStrip_PRESET_01"
        Me.MASTER_PRESET_MENU.ShowImageMargin = False
        Me.MASTER_PRESET_MENU.Size = New System.Drawing.Size(222, 48)
        '
        'HOME_LOGO
        '
        Me.HOME_LOGO.BackColor = System.Drawing.Color.Transparent
        Me.HOME_LOGO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_LOGO.Image = My.Resources.Resources.SZS_2023_LOGO
        Me.HOME_LOGO.Location = New System.Drawing.Point(7, 6)
        Me.HOME_LOGO.Name = "HOME_LOGO"
        Me.HOME_LOGO.Size = New System.Drawing.Size(140, 45)
        Me.HOME_LOGO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.HOME_LOGO.TabIndex = 5
        Me.HOME_LOGO.TabStop = False
        '
        'OPTIONS_SETTINGS_PRESETS_MENU
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU.BackgroundImage = My.Resources.Resources.SYSTEM_TRAY_BACKGROUND
        Me.OPTIONS_SETTINGS_PRESETS_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.OPTIONS_SETTINGS_PRESETS_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OPTIONS_SETTINGS_PRESETS_MENU_HEADER, Me.OPTIONS_SETTINGS_PRESETS_MENU_LOAD, Me.OPTIONS_SETTINGS_PRESETS_MENU_SAVE, Me.OPTIONS_SETTINGS_PRESETS_MENU_BACKUP, Me.OPTIONS_SETTINGS_PRESETS_MENU_USERPREV, Me.OPTIONS_SETTINGS_PRESETS_MENU_GENERATE, Me.OPTIONS_SETTINGS_PRESETS_MENU_SEPARATOR_00, Me.OPTIONS_SETTINGS_PRESETS_MENU_PRESET_HEADER, Me.OPTIONS_SETTINGS_PRESETS_MENU_LOW, Me.OPTIONS_SETTINGS_PRESETS_MENU_MED, Me.OPTIONS_SETTINGS_PRESETS_MENU_HIGH, Me.OPTIONS_SETTINGS_PRESETS_MENU_VR, Me.OPTIONS_SETTINGS_PRESETS_MENU_SZULT, Me.OPTIONS_SETTINGS_PRESETS_MENU_SZCIN, Me.OPTIONS_SETTINGS_PRESETS_MENU_SZVR, Me.OPTIONS_SETTINGS_PRESETS_MENU_SZPERF, Me.OPTIONS_SETTINGS_PRESETS_MENU_SIM, Me.OPTIONS_SETTINGS_PRESETS_MENU_GAME, Me.OPTIONS_SETTINGS_PRESETS_MENU_SEPARATOR_01, Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_HEADER, Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT, Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_DEF, Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_VR, Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT1, Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT2, Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT3, Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT4, Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT5, Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED1, Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED2, Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED3})
        Me.OPTIONS_SETTINGS_PRESETS_MENU.Name = "ContextMenuStrip_PRESET_01"
        Me.OPTIONS_SETTINGS_PRESETS_MENU.Size = New System.Drawing.Size(313, 654)
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_HEADER
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_HEADER.Enabled = False
        Me.OPTIONS_SETTINGS_PRESETS_MENU_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTIONS_SETTINGS_PRESETS_MENU_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_BUILDS
        Me.OPTIONS_SETTINGS_PRESETS_MENU_HEADER.Name = "OPTIONS_SETTINGS_PRESETS_MENU_HEADER"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_HEADER.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_HEADER.Text = "Manage Current Preset"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_LOAD
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_LOAD.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_LOAD.Image = My.Resources.Resources.ICON_SYSTRAY_RESTART
        Me.OPTIONS_SETTINGS_PRESETS_MENU_LOAD.Name = "OPTIONS_SETTINGS_PRESETS_MENU_LOAD"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_LOAD.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_LOAD.Text = "Refresh / Load settings from options.lua"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_SAVE
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SAVE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SAVE.Image = My.Resources.Resources.ICON_SYSTRAY_SAVE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SAVE.Name = "OPTIONS_SETTINGS_PRESETS_MENU_SAVE"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SAVE.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SAVE.Text = "Save settings to options.lua"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_BACKUP
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_BACKUP.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_BACKUP.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_BACKUP.Name = "OPTIONS_SETTINGS_PRESETS_MENU_BACKUP"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_BACKUP.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_BACKUP.Text = "Backup settings to options_backup.lua"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_USERPREV
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_USERPREV.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_USERPREV.Image = My.Resources.Resources.ICON_SYSTRAY_RESTART
        Me.OPTIONS_SETTINGS_PRESETS_MENU_USERPREV.Name = "OPTIONS_SETTINGS_PRESETS_MENU_USERPREV"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_USERPREV.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_USERPREV.Text = "User Previously Loaded Values"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_GENERATE
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_GENERATE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_GENERATE.Image = My.Resources.Resources.ICON_SYSTRAY_SAVE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_GENERATE.Name = "OPTIONS_SETTINGS_PRESETS_MENU_GENERATE"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_GENERATE.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_GENERATE.Text = "Generate new default options.lua"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_SEPARATOR_00
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SEPARATOR_00.Name = "OPTIONS_SETTINGS_PRESETS_MENU_SEPARATOR_00"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SEPARATOR_00.Size = New System.Drawing.Size(309, 6)
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_PRESET_HEADER
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_PRESET_HEADER.Enabled = False
        Me.OPTIONS_SETTINGS_PRESETS_MENU_PRESET_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTIONS_SETTINGS_PRESETS_MENU_PRESET_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_PRESET_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_BUILDS
        Me.OPTIONS_SETTINGS_PRESETS_MENU_PRESET_HEADER.Name = "OPTIONS_SETTINGS_PRESETS_MENU_PRESET_HEADER"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_PRESET_HEADER.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_PRESET_HEADER.Text = "Global Preset Templates"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_LOW
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_LOW.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_LOW.Image = My.Resources.Resources.ICON_SYSTRAY_LAUNCH_2D
        Me.OPTIONS_SETTINGS_PRESETS_MENU_LOW.Name = "OPTIONS_SETTINGS_PRESETS_MENU_LOW"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_LOW.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_LOW.Text = "Eagle Dynamics Low"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_MED
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_MED.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_MED.Image = My.Resources.Resources.ICON_SYSTRAY_LAUNCH_2D
        Me.OPTIONS_SETTINGS_PRESETS_MENU_MED.Name = "OPTIONS_SETTINGS_PRESETS_MENU_MED"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_MED.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_MED.Text = "Eagle Dynamics Medium"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_HIGH
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_HIGH.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_HIGH.Image = My.Resources.Resources.ICON_SYSTRAY_LAUNCH_2D
        Me.OPTIONS_SETTINGS_PRESETS_MENU_HIGH.Name = "OPTIONS_SETTINGS_PRESETS_MENU_HIGH"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_HIGH.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_HIGH.Text = "Eagle Dynamics High"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_VR
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_VR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_VR.Image = My.Resources.Resources.ICON_SYSTRAY_LAUNCH_VR
        Me.OPTIONS_SETTINGS_PRESETS_MENU_VR.Name = "OPTIONS_SETTINGS_PRESETS_MENU_VR"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_VR.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_VR.Text = "Eagle Dynamics VR"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_SZULT
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZULT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZULT.Image = My.Resources.Resources.ICON_SYSTRAY_LAUNCH_2D
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZULT.Name = "OPTIONS_SETTINGS_PRESETS_MENU_SZULT"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZULT.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZULT.Text = "Bluecrest Studio Ultra"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_SZCIN
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZCIN.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZCIN.Image = My.Resources.Resources.ICON_SYSTRAY_LAUNCH_2D
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZCIN.Name = "OPTIONS_SETTINGS_PRESETS_MENU_SZCIN"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZCIN.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZCIN.Text = "Bluecrest Studio Cinematic"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_SZVR
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZVR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZVR.Image = My.Resources.Resources.ICON_SYSTRAY_LAUNCH_VR
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZVR.Name = "OPTIONS_SETTINGS_PRESETS_MENU_SZVR"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZVR.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZVR.Text = "Bluecrest Studio VR"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_SZPERF
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZPERF.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZPERF.Image = My.Resources.Resources.ICON_SYSTRAY_LAUNCH_2D
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZPERF.Name = "OPTIONS_SETTINGS_PRESETS_MENU_SZPERF"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZPERF.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SZPERF.Text = "Bluecrest Studio Performance"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_SIM
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SIM.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SIM.Image = My.Resources.Resources.ICON_SYSTRAY_MODELVWR
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SIM.Name = "OPTIONS_SETTINGS_PRESETS_MENU_SIM"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SIM.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SIM.Text = "Eagle Dynamics Sim Mode"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_GAME
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_GAME.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_GAME.Image = My.Resources.Resources.ICON_SYSTRAY_GAME
        Me.OPTIONS_SETTINGS_PRESETS_MENU_GAME.Name = "OPTIONS_SETTINGS_PRESETS_MENU_GAME"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_GAME.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_GAME.Text = "Eagle Dynamics Game Mode"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_SEPARATOR_01
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SEPARATOR_01.Name = "OPTIONS_SETTINGS_PRESETS_MENU_SEPARATOR_01"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_SEPARATOR_01.Size = New System.Drawing.Size(309, 6)
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_HEADER
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_HEADER.Enabled = False
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_BUILDS
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_HEADER.Name = "OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_HEADER"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_HEADER.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_HEADER.Text = "Import Preset Settings from another Profile"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_IMPORT
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT.Name = "OPTIONS_SETTINGS_PRESETS_MENU_IMPORT"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT.Text = "Import settings from another options.lua file"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_DEF
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_DEF.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_DEF.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_DEF.Name = "OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_DEF"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_DEF.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_DEF.Text = "Import from Default Profile"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_VR
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_VR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_VR.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_VR.Name = "OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_VR"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_VR.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_VR.Text = "Import from VR Profile"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT1
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT1.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT1.Name = "OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT1"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT1.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT1.Text = "Import from Slot 1 Profile"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT2
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT2.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT2.Name = "OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT2"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT2.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT2.Text = "Import from Slot 2 Profile"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT3
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT3.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT3.Name = "OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT3"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT3.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT3.Text = "Import from Slot 3 Profile"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT4
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT4.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT4.Name = "OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT4"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT4.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT4.Text = "Import from Slot 4 Profile"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT5
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT5.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT5.Name = "OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT5"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT5.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT5.Text = "Import from Slot 5 Profile"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED1
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED1.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED1.Name = "OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED1"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED1.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED1.Text = "Import from Eagle Dynamics Slot 1 Profile"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED2
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED2.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED2.Name = "OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED2"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED2.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED2.Text = "Import from Eagle Dynamics Slot 2 Profile"
        '
        'OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED3
        '
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED3.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED3.Name = "OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED3"
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED3.Size = New System.Drawing.Size(312, 22)
        Me.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED3.Text = "Import from Eagle Dynamics Slot 3 Profile"
        '
        'MODULE_FILTER_MENU
        '
        Me.MODULE_FILTER_MENU.BackColor = System.Drawing.SystemColors.Control
        Me.MODULE_FILTER_MENU.BackgroundImage = My.Resources.Resources.SYSTEM_TRAY_BACKGROUND
        Me.MODULE_FILTER_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.MODULE_FILTER_MENU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MODULE_FILTER_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_FILTER_HEADER, Me.MODULE_FILTER_CAT, Me.MODULE_FILTER_DEV, Me.MODULE_FILTER_CLASS, Me.MODULE_FILTER_SEPARATOR_01, Me.MODULE_FILTER_ERA, Me.MODULE_FILTER_SEPARATOR_02, Me.CAMPAIGN_FILTER_DEVELOPER, Me.CAMPAIGN_FILTER_THEATER, Me.CAMPAIGN_FILTER_AIRCRAFT, Me.MODULE_FILTER_SEPARATOR_03, Me.MODULE_FILTER_STATUS, Me.MODULE_FILTER_SEPARATOR_04, Me.MODULE_FILTER_STATUS_RESET, Me.MODULE_FILTER_SEPARATOR_05, Me.MODULE_FILTER_CHECK_ALL, Me.MODULE_FILTER_UNCHECK_ALL})
        Me.MODULE_FILTER_MENU.Name = "ContextMenuStrip_MODULE_FILTER"
        Me.MODULE_FILTER_MENU.ShowImageMargin = False
        Me.MODULE_FILTER_MENU.Size = New System.Drawing.Size(267, 322)
        '
        'MODULE_FILTER_HEADER
        '
        Me.MODULE_FILTER_HEADER.Enabled = False
        Me.MODULE_FILTER_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULE_FILTER_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_HEADER.Name = "MODULE_FILTER_HEADER"
        Me.MODULE_FILTER_HEADER.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_HEADER.Text = "Module Filters / Options Menu"
        '
        'MODULE_FILTER_CAT
        '
        Me.MODULE_FILTER_CAT.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_FILTER_CAT_DCS, Me.MODULE_FILTER_CAT_FC3})
        Me.MODULE_FILTER_CAT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_CAT.Name = "MODULE_FILTER_CAT"
        Me.MODULE_FILTER_CAT.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_CAT.Text = "By Module Type"
        Me.MODULE_FILTER_CAT.ToolTipText = "Filter Modules by Type (DCS or FC3)"
        '
        'MODULE_FILTER_CAT_DCS
        '
        Me.MODULE_FILTER_CAT_DCS.Checked = True
        Me.MODULE_FILTER_CAT_DCS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CAT_DCS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_CAT_DCS.Name = "MODULE_FILTER_CAT_DCS"
        Me.MODULE_FILTER_CAT_DCS.Size = New System.Drawing.Size(277, 24)
        Me.MODULE_FILTER_CAT_DCS.Text = "D.C.S. Series (Study Sim Level)"
        '
        'MODULE_FILTER_CAT_FC3
        '
        Me.MODULE_FILTER_CAT_FC3.Checked = True
        Me.MODULE_FILTER_CAT_FC3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_CAT_FC3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_CAT_FC3.Name = "MODULE_FILTER_CAT_FC3"
        Me.MODULE_FILTER_CAT_FC3.Size = New System.Drawing.Size(277, 24)
        Me.MODULE_FILTER_CAT_FC3.Text = "Flaming Cliffs Series (Entry Level)"
        '
        'MODULE_FILTER_DEV
        '
        Me.MODULE_FILTER_DEV.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_FILTER_DEV_ED, Me.MODULE_FILTER_DEV_BST, Me.MODULE_FILTER_DEV_SEPARATOR_01, Me.MODULE_FILTER_DEV_3RDPARTY, Me.MODULE_FILTER_DEV_AERGES, Me.MODULE_FILTER_DEV_AVIODEV, Me.MODULE_FILTER_DEV_DEKA, Me.MODULE_FILTER_DEV_HEATBLUR, Me.MODULE_FILTER_DEV_INDIAFOXTECHO, Me.MODULE_FILTER_DEV_MAGNITUDE3, Me.MODULE_FILTER_DEV_OCTOPUSG, Me.MODULE_FILTER_DEV_ONRETECH, Me.MODULE_FILTER_DEV_POLYCHOP, Me.MODULE_FILTER_DEV_RazBAM, Me.MODULE_FILTER_DEV_UGRA, Me.MODULE_FILTER_DEV_ORBX, Me.MODULE_FILTER_DEV_MASSUN, Me.MODULE_FILTER_DEV_SEPARATOR_02, Me.MODULE_FILTER_DEV_UNL_UNLICENSED, Me.MODULE_FILTER_DEV_UNL_CIRIBOB, Me.MODULE_FILTER_DEV_UNL_COMMUNITY, Me.MODULE_FILTER_DEV_UNL_RAIA, Me.MODULE_FILTER_DEV_UNL_VNAO, Me.MODULE_FILTER_DEV_UNL_PAX, Me.MODULE_FILTER_DEV_UNL_REFUGEES, Me.MODULE_FILTER_DEV_SEPARATOR_03, Me.MODULE_FILTER_DEV_UNL_DISCONTINUED, Me.MODULE_FILTER_DEV_UNL_VEAO})
        Me.MODULE_FILTER_DEV.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV.Name = "MODULE_FILTER_DEV"
        Me.MODULE_FILTER_DEV.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_DEV.Text = "By Module Developer"
        Me.MODULE_FILTER_DEV.ToolTipText = "Filter Modules by Developer"
        '
        'MODULE_FILTER_DEV_ED
        '
        Me.MODULE_FILTER_DEV_ED.Checked = True
        Me.MODULE_FILTER_DEV_ED.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_ED.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_ED.Name = "MODULE_FILTER_DEV_ED"
        Me.MODULE_FILTER_DEV_ED.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_ED.Text = "Eagle Dynamics"
        '
        'MODULE_FILTER_DEV_BST
        '
        Me.MODULE_FILTER_DEV_BST.Checked = True
        Me.MODULE_FILTER_DEV_BST.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_BST.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_BST.Name = "MODULE_FILTER_DEV_BST"
        Me.MODULE_FILTER_DEV_BST.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_BST.Text = "Belsimtek"
        '
        'MODULE_FILTER_DEV_SEPARATOR_01
        '
        Me.MODULE_FILTER_DEV_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_SEPARATOR_01.Name = "MODULE_FILTER_DEV_SEPARATOR_01"
        Me.MODULE_FILTER_DEV_SEPARATOR_01.Size = New System.Drawing.Size(251, 6)
        '
        'MODULE_FILTER_DEV_3RDPARTY
        '
        Me.MODULE_FILTER_DEV_3RDPARTY.Enabled = False
        Me.MODULE_FILTER_DEV_3RDPARTY.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_3RDPARTY.Name = "MODULE_FILTER_DEV_3RDPARTY"
        Me.MODULE_FILTER_DEV_3RDPARTY.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_3RDPARTY.Text = "3rd Party Developers"
        '
        'MODULE_FILTER_DEV_AERGES
        '
        Me.MODULE_FILTER_DEV_AERGES.Checked = True
        Me.MODULE_FILTER_DEV_AERGES.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_AERGES.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_AERGES.Name = "MODULE_FILTER_DEV_AERGES"
        Me.MODULE_FILTER_DEV_AERGES.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_AERGES.Text = "Aerges"
        '
        'MODULE_FILTER_DEV_AVIODEV
        '
        Me.MODULE_FILTER_DEV_AVIODEV.Checked = True
        Me.MODULE_FILTER_DEV_AVIODEV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_AVIODEV.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_AVIODEV.Name = "MODULE_FILTER_DEV_AVIODEV"
        Me.MODULE_FILTER_DEV_AVIODEV.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_AVIODEV.Text = "AvioDev"
        '
        'MODULE_FILTER_DEV_DEKA
        '
        Me.MODULE_FILTER_DEV_DEKA.Checked = True
        Me.MODULE_FILTER_DEV_DEKA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_DEKA.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_DEKA.Name = "MODULE_FILTER_DEV_DEKA"
        Me.MODULE_FILTER_DEV_DEKA.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_DEKA.Text = "Deka Ironwork Simulations"
        '
        'MODULE_FILTER_DEV_HEATBLUR
        '
        Me.MODULE_FILTER_DEV_HEATBLUR.Checked = True
        Me.MODULE_FILTER_DEV_HEATBLUR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_HEATBLUR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_HEATBLUR.Name = "MODULE_FILTER_DEV_HEATBLUR"
        Me.MODULE_FILTER_DEV_HEATBLUR.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_HEATBLUR.Text = "HeatBlur Simulations"
        '
        'MODULE_FILTER_DEV_INDIAFOXTECHO
        '
        Me.MODULE_FILTER_DEV_INDIAFOXTECHO.Checked = True
        Me.MODULE_FILTER_DEV_INDIAFOXTECHO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_INDIAFOXTECHO.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_INDIAFOXTECHO.Name = "MODULE_FILTER_DEV_INDIAFOXTECHO"
        Me.MODULE_FILTER_DEV_INDIAFOXTECHO.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_INDIAFOXTECHO.Text = "IndiaFoxtEcho"
        '
        'MODULE_FILTER_DEV_MAGNITUDE3
        '
        Me.MODULE_FILTER_DEV_MAGNITUDE3.Checked = True
        Me.MODULE_FILTER_DEV_MAGNITUDE3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_MAGNITUDE3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_MAGNITUDE3.Name = "MODULE_FILTER_DEV_MAGNITUDE3"
        Me.MODULE_FILTER_DEV_MAGNITUDE3.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_MAGNITUDE3.Text = "Magnitude 3 LLC"
        '
        'MODULE_FILTER_DEV_OCTOPUSG
        '
        Me.MODULE_FILTER_DEV_OCTOPUSG.Checked = True
        Me.MODULE_FILTER_DEV_OCTOPUSG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_OCTOPUSG.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_OCTOPUSG.Name = "MODULE_FILTER_DEV_OCTOPUSG"
        Me.MODULE_FILTER_DEV_OCTOPUSG.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_OCTOPUSG.Text = "Octopus G"
        '
        'MODULE_FILTER_DEV_ONRETECH
        '
        Me.MODULE_FILTER_DEV_ONRETECH.Checked = True
        Me.MODULE_FILTER_DEV_ONRETECH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_ONRETECH.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_ONRETECH.Name = "MODULE_FILTER_DEV_ONRETECH"
        Me.MODULE_FILTER_DEV_ONRETECH.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_ONRETECH.Text = "OnReTech"
        '
        'MODULE_FILTER_DEV_POLYCHOP
        '
        Me.MODULE_FILTER_DEV_POLYCHOP.Checked = True
        Me.MODULE_FILTER_DEV_POLYCHOP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_POLYCHOP.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_POLYCHOP.Name = "MODULE_FILTER_DEV_POLYCHOP"
        Me.MODULE_FILTER_DEV_POLYCHOP.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_POLYCHOP.Text = "Polychop"
        '
        'MODULE_FILTER_DEV_RazBAM
        '
        Me.MODULE_FILTER_DEV_RazBAM.Checked = True
        Me.MODULE_FILTER_DEV_RazBAM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_RazBAM.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_RazBAM.Name = "MODULE_FILTER_DEV_RazBAM"
        Me.MODULE_FILTER_DEV_RazBAM.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_RazBAM.Text = "RazBAM Simulations"
        '
        'MODULE_FILTER_DEV_UGRA
        '
        Me.MODULE_FILTER_DEV_UGRA.Checked = True
        Me.MODULE_FILTER_DEV_UGRA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UGRA.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_UGRA.Name = "MODULE_FILTER_DEV_UGRA"
        Me.MODULE_FILTER_DEV_UGRA.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_UGRA.Text = "UGRA Media"
        '
        'MODULE_FILTER_DEV_ORBX
        '
        Me.MODULE_FILTER_DEV_ORBX.Checked = True
        Me.MODULE_FILTER_DEV_ORBX.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_ORBX.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_ORBX.Name = "MODULE_FILTER_DEV_ORBX"
        Me.MODULE_FILTER_DEV_ORBX.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_ORBX.Text = "OrbX"
        '
        'MODULE_FILTER_DEV_MASSUN
        '
        Me.MODULE_FILTER_DEV_MASSUN.Checked = True
        Me.MODULE_FILTER_DEV_MASSUN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_MASSUN.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_MASSUN.Name = "MODULE_FILTER_DEV_MASSUN"
        Me.MODULE_FILTER_DEV_MASSUN.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_MASSUN.Text = "Fernvale 41"
        '
        'MODULE_FILTER_DEV_SEPARATOR_02
        '
        Me.MODULE_FILTER_DEV_SEPARATOR_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_SEPARATOR_02.Name = "MODULE_FILTER_DEV_SEPARATOR_02"
        Me.MODULE_FILTER_DEV_SEPARATOR_02.Size = New System.Drawing.Size(251, 6)
        '
        'MODULE_FILTER_DEV_UNL_UNLICENSED
        '
        Me.MODULE_FILTER_DEV_UNL_UNLICENSED.Enabled = False
        Me.MODULE_FILTER_DEV_UNL_UNLICENSED.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_UNL_UNLICENSED.Name = "MODULE_FILTER_DEV_UNL_UNLICENSED"
        Me.MODULE_FILTER_DEV_UNL_UNLICENSED.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_UNL_UNLICENSED.Text = "Unlicensed Developers"
        '
        'MODULE_FILTER_DEV_UNL_CIRIBOB
        '
        Me.MODULE_FILTER_DEV_UNL_CIRIBOB.Checked = True
        Me.MODULE_FILTER_DEV_UNL_CIRIBOB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UNL_CIRIBOB.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_UNL_CIRIBOB.Name = "MODULE_FILTER_DEV_UNL_CIRIBOB"
        Me.MODULE_FILTER_DEV_UNL_CIRIBOB.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_UNL_CIRIBOB.Text = "Coderook"
        '
        'MODULE_FILTER_DEV_UNL_COMMUNITY
        '
        Me.MODULE_FILTER_DEV_UNL_COMMUNITY.Checked = True
        Me.MODULE_FILTER_DEV_UNL_COMMUNITY.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UNL_COMMUNITY.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_UNL_COMMUNITY.Name = "MODULE_FILTER_DEV_UNL_COMMUNITY"
        Me.MODULE_FILTER_DEV_UNL_COMMUNITY.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_UNL_COMMUNITY.Text = "DCS Community Teams"
        '
        'MODULE_FILTER_DEV_UNL_RAIA
        '
        Me.MODULE_FILTER_DEV_UNL_RAIA.Checked = True
        Me.MODULE_FILTER_DEV_UNL_RAIA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UNL_RAIA.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_UNL_RAIA.Name = "MODULE_FILTER_DEV_UNL_RAIA"
        Me.MODULE_FILTER_DEV_UNL_RAIA.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_UNL_RAIA.Text = "Raia Software"
        '
        'MODULE_FILTER_DEV_UNL_VNAO
        '
        Me.MODULE_FILTER_DEV_UNL_VNAO.Checked = True
        Me.MODULE_FILTER_DEV_UNL_VNAO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UNL_VNAO.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_UNL_VNAO.Name = "MODULE_FILTER_DEV_UNL_VNAO"
        Me.MODULE_FILTER_DEV_UNL_VNAO.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_UNL_VNAO.Text = "VNAO Simulations"
        '
        'MODULE_FILTER_DEV_UNL_PAX
        '
        Me.MODULE_FILTER_DEV_UNL_PAX.Checked = True
        Me.MODULE_FILTER_DEV_UNL_PAX.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UNL_PAX.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_UNL_PAX.Name = "MODULE_FILTER_DEV_UNL_PAX"
        Me.MODULE_FILTER_DEV_UNL_PAX.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_UNL_PAX.Text = "Quill2207"
        '
        'MODULE_FILTER_DEV_UNL_REFUGEES
        '
        Me.MODULE_FILTER_DEV_UNL_REFUGEES.Checked = True
        Me.MODULE_FILTER_DEV_UNL_REFUGEES.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UNL_REFUGEES.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_UNL_REFUGEES.Name = "MODULE_FILTER_DEV_UNL_REFUGEES"
        Me.MODULE_FILTER_DEV_UNL_REFUGEES.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_UNL_REFUGEES.Text = "DCS Refugees 767 Squadron"
        Me.MODULE_FILTER_DEV_UNL_REFUGEES.Visible = False
        '
        'MODULE_FILTER_DEV_SEPARATOR_03
        '
        Me.MODULE_FILTER_DEV_SEPARATOR_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_SEPARATOR_03.Name = "MODULE_FILTER_DEV_SEPARATOR_03"
        Me.MODULE_FILTER_DEV_SEPARATOR_03.Size = New System.Drawing.Size(251, 6)
        '
        'MODULE_FILTER_DEV_UNL_DISCONTINUED
        '
        Me.MODULE_FILTER_DEV_UNL_DISCONTINUED.Enabled = False
        Me.MODULE_FILTER_DEV_UNL_DISCONTINUED.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_UNL_DISCONTINUED.Name = "MODULE_FILTER_DEV_UNL_DISCONTINUED"
        Me.MODULE_FILTER_DEV_UNL_DISCONTINUED.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_UNL_DISCONTINUED.Text = "Discontinued Developers"
        '
        'MODULE_FILTER_DEV_UNL_VEAO
        '
        Me.MODULE_FILTER_DEV_UNL_VEAO.Checked = True
        Me.MODULE_FILTER_DEV_UNL_VEAO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_DEV_UNL_VEAO.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_DEV_UNL_VEAO.Name = "MODULE_FILTER_DEV_UNL_VEAO"
        Me.MODULE_FILTER_DEV_UNL_VEAO.Size = New System.Drawing.Size(254, 24)
        Me.MODULE_FILTER_DEV_UNL_VEAO.Text = "VEAO Simulations"
        '
        'MODULE_FILTER_CLASS
        '
        Me.MODULE_FILTER_CLASS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULE_FILTER_TYPE_STUNT, Me.MODULE_FILTER_TYPE_TRAIN, Me.MODULE_FILTER_TYPE_LTATTACK, Me.MODULE_FILTER_TYPE_ATTACK, Me.MODULE_FILTER_TYPE_FIGHTER, Me.MODULE_FILTER_TYPE_BOMBER, Me.MODULE_FILTER_TYPE_MULTI, Me.MODULE_FILTER_TYPE_SCOUT, Me.MODULE_FILTER_TYPE_GUNSHIP, Me.MODULE_FILTER_TYPE_UTILITY})
        Me.MODULE_FILTER_CLASS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_CLASS.Name = "MODULE_FILTER_CLASS"
        Me.MODULE_FILTER_CLASS.Size = New System.Drawing.Size(266, 24)
        Me.MODULE_FILTER_CLASS.Text = "By Module Class"
        Me.MODULE_FILTER_CLASS.ToolTipText = "Filter Modules by Class"
        '
        'MODULE_FILTER_TYPE_STUNT
        '
        Me.MODULE_FILTER_TYPE_STUNT.Checked = True
        Me.MODULE_FILTER_TYPE_STUNT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_STUNT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_TYPE_STUNT.Name = "MODULE_FILTER_TYPE_STUNT"
        Me.MODULE_FILTER_TYPE_STUNT.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_STUNT.Text = "Aerobatic"
        '
        'MODULE_FILTER_TYPE_TRAIN
        '
        Me.MODULE_FILTER_TYPE_TRAIN.Checked = True
        Me.MODULE_FILTER_TYPE_TRAIN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_TRAIN.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_TYPE_TRAIN.Name = "MODULE_FILTER_TYPE_TRAIN"
        Me.MODULE_FILTER_TYPE_TRAIN.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_TRAIN.Text = "Trainer"
        '
        'MODULE_FILTER_TYPE_LTATTACK
        '
        Me.MODULE_FILTER_TYPE_LTATTACK.Checked = True
        Me.MODULE_FILTER_TYPE_LTATTACK.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_LTATTACK.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_TYPE_LTATTACK.Name = "MODULE_FILTER_TYPE_LTATTACK"
        Me.MODULE_FILTER_TYPE_LTATTACK.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_LTATTACK.Text = "Light Attack"
        '
        'MODULE_FILTER_TYPE_ATTACK
        '
        Me.MODULE_FILTER_TYPE_ATTACK.Checked = True
        Me.MODULE_FILTER_TYPE_ATTACK.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_ATTACK.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_TYPE_ATTACK.Name = "MODULE_FILTER_TYPE_ATTACK"
        Me.MODULE_FILTER_TYPE_ATTACK.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_ATTACK.Text = "Attack"
        '
        'MODULE_FILTER_TYPE_FIGHTER
        '
        Me.MODULE_FILTER_TYPE_FIGHTER.Checked = True
        Me.MODULE_FILTER_TYPE_FIGHTER.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_FIGHTER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_TYPE_FIGHTER.Name = "MODULE_FILTER_TYPE_FIGHTER"
        Me.MODULE_FILTER_TYPE_FIGHTER.Size = New System.Drawing.Size(185, 24)
        Me.MODULE_FILTER_TYPE_FIGHTER.Text = "Fighter"
        '
        'MODULE_FILTER_TYPE_BOMBER
        '
        Me.MODULE_FILTER_TYPE_BOMBER.Checked = True
        Me.MODULE_FILTER_TYPE_BOMBER.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MODULE_FILTER_TYPE_BOMBER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MODULE_FILTER_TYPE_BOMBER.Name = "MODULE_FILTER_TYPE_BOMBER"
    End Sub

End Class
