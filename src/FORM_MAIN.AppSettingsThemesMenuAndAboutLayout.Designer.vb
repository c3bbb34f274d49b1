Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart86()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Checked
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.Location = New System.Drawing.Point(332, 294)
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.Name = "SETTINGS_COMPARE_PROMPT_SWITCH"
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.Switched = True
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.TabIndex = 5096
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_COMPARE_PROMPT_SWITCH, "Prompt user with changes for Options or Server Settings")
        Me.SETTINGS_COMPARE_PROMPT_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_APP_COMPARE_SWITCH
        '
        Me.SETTINGS_APP_COMPARE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_APP_COMPARE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SETTINGS_APP_COMPARE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_APP_COMPARE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_APP_COMPARE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SETTINGS_APP_COMPARE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_APP_COMPARE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_APP_COMPARE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_APP_COMPARE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_APP_COMPARE_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_APP_COMPARE_SWITCH.Location = New System.Drawing.Point(332, 416)
        Me.SETTINGS_APP_COMPARE_SWITCH.Name = "SETTINGS_APP_COMPARE_SWITCH"
        Me.SETTINGS_APP_COMPARE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_APP_COMPARE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_APP_COMPARE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_APP_COMPARE_SWITCH.Switched = False
        Me.SETTINGS_APP_COMPARE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_APP_COMPARE_SWITCH.TabIndex = 5086
        Me.SETTINGS_APP_COMPARE_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_APP_COMPARE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_APP_COMPARE_SWITCH, "Write a Compare.lua file to compare Lua w/ original. (For Options and Server Sett" &
        "ings)")
        Me.SETTINGS_APP_COMPARE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_USER_LOCATION_SWITCH
        '
        Me.SETTINGS_USER_LOCATION_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_USER_LOCATION_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SETTINGS_USER_LOCATION_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_USER_LOCATION_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_USER_LOCATION_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SETTINGS_USER_LOCATION_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_USER_LOCATION_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_USER_LOCATION_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_USER_LOCATION_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_USER_LOCATION_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_USER_LOCATION_SWITCH.Location = New System.Drawing.Point(332, 119)
        Me.SETTINGS_USER_LOCATION_SWITCH.Name = "SETTINGS_USER_LOCATION_SWITCH"
        Me.SETTINGS_USER_LOCATION_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_USER_LOCATION_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_USER_LOCATION_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_USER_LOCATION_SWITCH.Switched = False
        Me.SETTINGS_USER_LOCATION_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_USER_LOCATION_SWITCH.TabIndex = 5079
        Me.SETTINGS_USER_LOCATION_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_USER_LOCATION_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_USER_LOCATION_SWITCH, "Use a custom User Profile folder for DCS Updater Utility Files")
        Me.SETTINGS_USER_LOCATION_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_TAB_STYLE_SWITCH
        '
        Me.SETTINGS_TAB_STYLE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_TAB_STYLE_SWITCH.BackgroundColor = System.Drawing.Color.Transparent
        Me.SETTINGS_TAB_STYLE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_TAB_STYLE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_TAB_STYLE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SETTINGS_TAB_STYLE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_TAB_STYLE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_TAB_STYLE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_TAB_STYLE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_TAB_STYLE_SWITCH.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.SETTINGS_TAB_STYLE_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_TAB_STYLE_SWITCH.Location = New System.Drawing.Point(332, 47)
        Me.SETTINGS_TAB_STYLE_SWITCH.Name = "SETTINGS_TAB_STYLE_SWITCH"
        Me.SETTINGS_TAB_STYLE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_TAB_STYLE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_TAB_STYLE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_TAB_STYLE_SWITCH.Switched = False
        Me.SETTINGS_TAB_STYLE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_TAB_STYLE_SWITCH.TabIndex = 5002
        Me.SETTINGS_TAB_STYLE_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_TAB_STYLE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_TAB_STYLE_SWITCH, "Use Secondary Tab Visual Style")
        Me.SETTINGS_TAB_STYLE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH
        '
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.Location = New System.Drawing.Point(332, 390)
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.Name = "SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH"
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.Switched = False
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.TabIndex = 5012
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH, "Uncheck selected modules after updater closes.")
        Me.SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_MIN_TO_TRAY_SWITCH
        '
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.Location = New System.Drawing.Point(332, 171)
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.Name = "SETTINGS_MIN_TO_TRAY_SWITCH"
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.Switched = False
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.TabIndex = 5004
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_MIN_TO_TRAY_SWITCH, "Minimize App to System Tray (Hides Icon in Task Bar)")
        Me.SETTINGS_MIN_TO_TRAY_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_DEEPSCAN_SWITCH
        '
        Me.SETTINGS_DEEPSCAN_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_DEEPSCAN_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SETTINGS_DEEPSCAN_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_DEEPSCAN_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_DEEPSCAN_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SETTINGS_DEEPSCAN_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_DEEPSCAN_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_DEEPSCAN_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_DEEPSCAN_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_DEEPSCAN_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_DEEPSCAN_SWITCH.Location = New System.Drawing.Point(332, 364)
        Me.SETTINGS_DEEPSCAN_SWITCH.Name = "SETTINGS_DEEPSCAN_SWITCH"
        Me.SETTINGS_DEEPSCAN_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_DEEPSCAN_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_DEEPSCAN_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_DEEPSCAN_SWITCH.Switched = False
        Me.SETTINGS_DEEPSCAN_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_DEEPSCAN_SWITCH.TabIndex = 5011
        Me.SETTINGS_DEEPSCAN_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_DEEPSCAN_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_DEEPSCAN_SWITCH, "Deep Scan Modules for module folder sizes and binary build versions")
        Me.SETTINGS_DEEPSCAN_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_UserP_CUSTOM_SWITCH
        '
        Me.SETTINGS_UserP_CUSTOM_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_UserP_CUSTOM_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SETTINGS_UserP_CUSTOM_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_UserP_CUSTOM_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_UserP_CUSTOM_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SETTINGS_UserP_CUSTOM_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_UserP_CUSTOM_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_UserP_CUSTOM_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_UserP_CUSTOM_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_UserP_CUSTOM_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_UserP_CUSTOM_SWITCH.Location = New System.Drawing.Point(332, 487)
        Me.SETTINGS_UserP_CUSTOM_SWITCH.Name = "SETTINGS_UserP_CUSTOM_SWITCH"
        Me.SETTINGS_UserP_CUSTOM_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_UserP_CUSTOM_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_UserP_CUSTOM_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_UserP_CUSTOM_SWITCH.Switched = False
        Me.SETTINGS_UserP_CUSTOM_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_UserP_CUSTOM_SWITCH.TabIndex = 5013
        Me.SETTINGS_UserP_CUSTOM_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_UserP_CUSTOM_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_UserP_CUSTOM_SWITCH, "Use a custom User Profile folder for DCS Updater Utility Files")
        Me.SETTINGS_UserP_CUSTOM_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_USERMODS_SWITCH
        '
        Me.SETTINGS_USERMODS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_USERMODS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SETTINGS_USERMODS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_USERMODS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_USERMODS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SETTINGS_USERMODS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_USERMODS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_USERMODS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_USERMODS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_USERMODS_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_USERMODS_SWITCH.Location = New System.Drawing.Point(332, 268)
        Me.SETTINGS_USERMODS_SWITCH.Name = "SETTINGS_USERMODS_SWITCH"
        Me.SETTINGS_USERMODS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_USERMODS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_USERMODS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_USERMODS_SWITCH.Switched = False
        Me.SETTINGS_USERMODS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_USERMODS_SWITCH.TabIndex = 5010
        Me.SETTINGS_USERMODS_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_USERMODS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_USERMODS_SWITCH, "Prompt user to remove Mods before updating")
        Me.SETTINGS_USERMODS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_CHECKAPPUPDATE_SWITCH
        '
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.Enabled = False
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.Location = New System.Drawing.Point(332, 461)
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.Name = "SETTINGS_CHECKAPPUPDATE_SWITCH"
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.Switched = False
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.TabIndex = 5008
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_CHECKAPPUPDATE_SWITCH, "Checks for App Update on Startup (This Feature is disabled currently)")
        Me.SETTINGS_CHECKAPPUPDATE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_NOTIFICATIONS_SWITCH
        '
        Me.SETTINGS_NOTIFICATIONS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_NOTIFICATIONS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SETTINGS_NOTIFICATIONS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_NOTIFICATIONS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_NOTIFICATIONS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SETTINGS_NOTIFICATIONS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_NOTIFICATIONS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_NOTIFICATIONS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_NOTIFICATIONS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_NOTIFICATIONS_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_NOTIFICATIONS_SWITCH.Location = New System.Drawing.Point(332, 242)
        Me.SETTINGS_NOTIFICATIONS_SWITCH.Name = "SETTINGS_NOTIFICATIONS_SWITCH"
        Me.SETTINGS_NOTIFICATIONS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_NOTIFICATIONS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_NOTIFICATIONS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_NOTIFICATIONS_SWITCH.Switched = False
        Me.SETTINGS_NOTIFICATIONS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_NOTIFICATIONS_SWITCH.TabIndex = 5007
        Me.SETTINGS_NOTIFICATIONS_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_NOTIFICATIONS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_NOTIFICATIONS_SWITCH, "System Tray Notifications / Notification Panel Messages in Windows 8+")
        Me.SETTINGS_NOTIFICATIONS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_RESTORE_SWITCH
        '
        Me.SETTINGS_RESTORE_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_RESTORE_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SETTINGS_RESTORE_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_RESTORE_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_RESTORE_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SETTINGS_RESTORE_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_RESTORE_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_RESTORE_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_RESTORE_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_RESTORE_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_RESTORE_SWITCH.Location = New System.Drawing.Point(332, 197)
        Me.SETTINGS_RESTORE_SWITCH.Name = "SETTINGS_RESTORE_SWITCH"
        Me.SETTINGS_RESTORE_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_RESTORE_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_RESTORE_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_RESTORE_SWITCH.Switched = False
        Me.SETTINGS_RESTORE_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_RESTORE_SWITCH.TabIndex = 5005
        Me.SETTINGS_RESTORE_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_RESTORE_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_RESTORE_SWITCH, "Hide App while Sim is Active")
        Me.SETTINGS_RESTORE_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_STARTUP_SWITCH
        '
        Me.SETTINGS_STARTUP_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_STARTUP_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.SETTINGS_STARTUP_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.SETTINGS_STARTUP_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_STARTUP_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.SETTINGS_STARTUP_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_STARTUP_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_STARTUP_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SETTINGS_STARTUP_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.SETTINGS_STARTUP_SWITCH.IsDerivedStyle = True
        Me.SETTINGS_STARTUP_SWITCH.Location = New System.Drawing.Point(332, 145)
        Me.SETTINGS_STARTUP_SWITCH.Name = "SETTINGS_STARTUP_SWITCH"
        Me.SETTINGS_STARTUP_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.SETTINGS_STARTUP_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.SETTINGS_STARTUP_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.SETTINGS_STARTUP_SWITCH.Switched = False
        Me.SETTINGS_STARTUP_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.SETTINGS_STARTUP_SWITCH.TabIndex = 5003
        Me.SETTINGS_STARTUP_SWITCH.ThemeAuthor = "Narwin"
        Me.SETTINGS_STARTUP_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_STARTUP_SWITCH, "Start App Minimized in tray")
        Me.SETTINGS_STARTUP_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'SETTINGS_UserP_CUST_FOLDER_BUTTON
        '
        Me.SETTINGS_UserP_CUST_FOLDER_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SETTINGS_UserP_CUST_FOLDER_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_UserP_CUST_FOLDER_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SETTINGS_UserP_CUST_FOLDER_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SETTINGS_UserP_CUST_FOLDER_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.SETTINGS_UserP_CUST_FOLDER_BUTTON.Location = New System.Drawing.Point(244, 515)
        Me.SETTINGS_UserP_CUST_FOLDER_BUTTON.Name = "SETTINGS_UserP_CUST_FOLDER_BUTTON"
        Me.SETTINGS_UserP_CUST_FOLDER_BUTTON.Size = New System.Drawing.Size(70, 22)
        Me.SETTINGS_UserP_CUST_FOLDER_BUTTON.TabIndex = 5014
        Me.SETTINGS_UserP_CUST_FOLDER_BUTTON.Text = "BROWSE"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_UserP_CUST_FOLDER_BUTTON, "Browse to Path for Alternate User Profile Folder")
        Me.SETTINGS_UserP_CUST_FOLDER_BUTTON.UseVisualStyleBackColor = True
        '
        'SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON
        '
        Me.SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON.Location = New System.Drawing.Point(320, 515)
        Me.SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON.Name = "SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON"
        Me.SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON.Size = New System.Drawing.Size(70, 22)
        Me.SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON.TabIndex = 5015
        Me.SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON.Text = "CLEAR"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON, "Clear Custom User Profile Folder")
        Me.SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON.UseVisualStyleBackColor = True
        '
        'SETTINGS_THEME_APPLY
        '
        Me.SETTINGS_THEME_APPLY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SETTINGS_THEME_APPLY.ContextMenuStrip = Me.THEMES_MENU
        Me.SETTINGS_THEME_APPLY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SETTINGS_THEME_APPLY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SETTINGS_THEME_APPLY.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SETTINGS_THEME_APPLY.ForeColor = System.Drawing.Color.Black
        Me.SETTINGS_THEME_APPLY.Location = New System.Drawing.Point(332, 19)
        Me.SETTINGS_THEME_APPLY.Name = "SETTINGS_THEME_APPLY"
        Me.SETTINGS_THEME_APPLY.Size = New System.Drawing.Size(109, 24)
        Me.SETTINGS_THEME_APPLY.TabIndex = 5001
        Me.SETTINGS_THEME_APPLY.Text = "CHANGE THEME"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.SETTINGS_THEME_APPLY, "Left Click to Apply Theme / Right Click to See Previews")
        Me.SETTINGS_THEME_APPLY.UseVisualStyleBackColor = True
        '
        'THEMES_MENU
        '
        Me.THEMES_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.THEMES_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.THEMES_MENU_HEADER, Me.THEMES_MENU_CURRENT, Me.THEMES_MENU_SEPARATOR_00, Me.THEMES_MENU_LIGHT, Me.THEMES_MENU_DARK, Me.THEMES_MENU_EDLAUNCHER, Me.THEMES_MENU_SEPARATOR_01, Me.THEMES_MENU_USAF_TB, Me.THEMES_MENU_STEEL, Me.THEMES_MENU_ARMY, Me.THEMES_MENU_TPSGREY, Me.THEMES_MENU_CLASSICUSNF, Me.THEMES_MENU_SEPARATOR_02, Me.THEMES_MENU_SOFTBLUE, Me.THEMES_MENU_USAF, Me.THEMES_MENU_BAJT, Me.THEMES_MENU_MISSIONEDITOR, Me.THEMES_MENU_SEPARATOR_03, Me.THEMES_MENU_TEAMRED, Me.THEMES_MENU_SEPARATOR_04, Me.THEMES_MENU_MASTERCHIEF117, Me.THEMES_MENU_SEPARATOR_05, Me.THEMES_MENU_TRON, Me.THEMES_MENU_THEMATRIX})
        Me.THEMES_MENU.Name = "ContextMenuStrip_THEMES"
        Me.THEMES_MENU.OwnerItem = Me.USER_SETTINGS_MANAGEMENT_THEME
        Me.THEMES_MENU.ShowImageMargin = False
        Me.THEMES_MENU.Size = New System.Drawing.Size(180, 436)
        '
        'THEMES_MENU_HEADER
        '
        Me.THEMES_MENU_HEADER.Enabled = False
        Me.THEMES_MENU_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THEMES_MENU_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_HEADER.Name = "THEMES_MENU_HEADER"
        Me.THEMES_MENU_HEADER.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_HEADER.Text = "Themes Menu"
        '
        'THEMES_MENU_CURRENT
        '
        Me.THEMES_MENU_CURRENT.Enabled = False
        Me.THEMES_MENU_CURRENT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_CURRENT.Name = "THEMES_MENU_CURRENT"
        Me.THEMES_MENU_CURRENT.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_CURRENT.Text = "Selected Theme:"
        '
        'THEMES_MENU_SEPARATOR_00
        '
        Me.THEMES_MENU_SEPARATOR_00.Name = "THEMES_MENU_SEPARATOR_00"
        Me.THEMES_MENU_SEPARATOR_00.Size = New System.Drawing.Size(176, 6)
        '
        'THEMES_MENU_LIGHT
        '
        Me.THEMES_MENU_LIGHT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_LIGHT.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.THEMES_MENU_LIGHT.Name = "THEMES_MENU_LIGHT"
        Me.THEMES_MENU_LIGHT.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_LIGHT.Text = "Theme: Light"
        Me.THEMES_MENU_LIGHT.ToolTipText = "Apply Theme: Light"
        '
        'THEMES_MENU_DARK
        '
        Me.THEMES_MENU_DARK.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_DARK.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.THEMES_MENU_DARK.Name = "THEMES_MENU_DARK"
        Me.THEMES_MENU_DARK.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_DARK.Text = "Theme: Dark"
        Me.THEMES_MENU_DARK.ToolTipText = "Apply Theme: Dark"
        '
        'THEMES_MENU_EDLAUNCHER
        '
        Me.THEMES_MENU_EDLAUNCHER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_EDLAUNCHER.Name = "THEMES_MENU_EDLAUNCHER"
        Me.THEMES_MENU_EDLAUNCHER.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_EDLAUNCHER.Text = "Theme: ED Launcher"
        '
        'THEMES_MENU_SEPARATOR_01
        '
        Me.THEMES_MENU_SEPARATOR_01.Name = "THEMES_MENU_SEPARATOR_01"
        Me.THEMES_MENU_SEPARATOR_01.Size = New System.Drawing.Size(176, 6)
        '
        'THEMES_MENU_USAF_TB
        '
        Me.THEMES_MENU_USAF_TB.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_USAF_TB.Name = "THEMES_MENU_USAF_TB"
        Me.THEMES_MENU_USAF_TB.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_USAF_TB.Text = "Theme: Thunderbirds"
        Me.THEMES_MENU_USAF_TB.ToolTipText = "Apply Theme: Airforce Blue"
        '
        'THEMES_MENU_STEEL
        '
        Me.THEMES_MENU_STEEL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_STEEL.Name = "THEMES_MENU_STEEL"
        Me.THEMES_MENU_STEEL.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_STEEL.Text = "Theme: Steel"
        Me.THEMES_MENU_STEEL.ToolTipText = "Apply Theme: Steel"
        '
        'THEMES_MENU_ARMY
        '
        Me.THEMES_MENU_ARMY.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_ARMY.Name = "THEMES_MENU_ARMY"
        Me.THEMES_MENU_ARMY.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_ARMY.Text = "Theme: Army Olive"
        Me.THEMES_MENU_ARMY.ToolTipText = "Apply Theme: Army Olive"
        '
        'THEMES_MENU_TPSGREY
        '
        Me.THEMES_MENU_TPSGREY.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_TPSGREY.Name = "THEMES_MENU_TPSGREY"
        Me.THEMES_MENU_TPSGREY.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_TPSGREY.Text = "Theme: TPS Grey"
        Me.THEMES_MENU_TPSGREY.ToolTipText = "Apply Theme: TPS Grey"
        '
        'THEMES_MENU_CLASSICUSNF
        '
        Me.THEMES_MENU_CLASSICUSNF.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_CLASSICUSNF.Name = "THEMES_MENU_CLASSICUSNF"
        Me.THEMES_MENU_CLASSICUSNF.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_CLASSICUSNF.Text = "Theme: Classic USNF"
        Me.THEMES_MENU_CLASSICUSNF.ToolTipText = "Apply Theme: Classic USNF"
        '
        'THEMES_MENU_SEPARATOR_02
        '
        Me.THEMES_MENU_SEPARATOR_02.Name = "THEMES_MENU_SEPARATOR_02"
        Me.THEMES_MENU_SEPARATOR_02.Size = New System.Drawing.Size(176, 6)
        '
        'THEMES_MENU_SOFTBLUE
        '
        Me.THEMES_MENU_SOFTBLUE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_SOFTBLUE.Name = "THEMES_MENU_SOFTBLUE"
        Me.THEMES_MENU_SOFTBLUE.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_SOFTBLUE.Text = "Theme: Soft Blue"
        Me.THEMES_MENU_SOFTBLUE.ToolTipText = "Apply Theme: Soft Blue"
        '
        'THEMES_MENU_USAF
        '
        Me.THEMES_MENU_USAF.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_USAF.Name = "THEMES_MENU_USAF"
        Me.THEMES_MENU_USAF.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_USAF.Text = "Theme: Airforce Blue"
        Me.THEMES_MENU_USAF.ToolTipText = "Apply Theme: Airforce Blue"
        '
        'THEMES_MENU_BAJT
        '
        Me.THEMES_MENU_BAJT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_BAJT.Name = "THEMES_MENU_BAJT"
        Me.THEMES_MENU_BAJT.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_BAJT.Text = "Theme: Blue Angels"
        Me.THEMES_MENU_BAJT.ToolTipText = "Apply Theme: Blue Angels"
        '
        'THEMES_MENU_MISSIONEDITOR
        '
        Me.THEMES_MENU_MISSIONEDITOR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_MISSIONEDITOR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.THEMES_MENU_MISSIONEDITOR.Name = "THEMES_MENU_MISSIONEDITOR"
        Me.THEMES_MENU_MISSIONEDITOR.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_MISSIONEDITOR.Text = "Theme: Mission Editor"
        Me.THEMES_MENU_MISSIONEDITOR.ToolTipText = "Apply Theme: Mission Editor"
        '
        'THEMES_MENU_SEPARATOR_03
        '
        Me.THEMES_MENU_SEPARATOR_03.Name = "THEMES_MENU_SEPARATOR_03"
        Me.THEMES_MENU_SEPARATOR_03.Size = New System.Drawing.Size(176, 6)
        '
        'THEMES_MENU_TEAMRED
        '
        Me.THEMES_MENU_TEAMRED.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_TEAMRED.Name = "THEMES_MENU_TEAMRED"
        Me.THEMES_MENU_TEAMRED.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_TEAMRED.Text = "Theme: Team Red"
        Me.THEMES_MENU_TEAMRED.ToolTipText = "Apply Theme: Team Red"
        '
        'THEMES_MENU_SEPARATOR_04
        '
        Me.THEMES_MENU_SEPARATOR_04.Name = "THEMES_MENU_SEPARATOR_04"
        Me.THEMES_MENU_SEPARATOR_04.Size = New System.Drawing.Size(176, 6)
        '
        'THEMES_MENU_MASTERCHIEF117
        '
        Me.THEMES_MENU_MASTERCHIEF117.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_MASTERCHIEF117.Name = "THEMES_MENU_MASTERCHIEF117"
        Me.THEMES_MENU_MASTERCHIEF117.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_MASTERCHIEF117.Text = "Theme: Master Chief 117"
        Me.THEMES_MENU_MASTERCHIEF117.ToolTipText = "Apply Theme: Master Chief 117"
        '
        'THEMES_MENU_SEPARATOR_05
        '
        Me.THEMES_MENU_SEPARATOR_05.Name = "THEMES_MENU_SEPARATOR_05"
        Me.THEMES_MENU_SEPARATOR_05.Size = New System.Drawing.Size(176, 6)
        '
        'THEMES_MENU_TRON
        '
        Me.THEMES_MENU_TRON.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_TRON.Name = "THEMES_MENU_TRON"
        Me.THEMES_MENU_TRON.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_TRON.Text = "Theme: Tron"
        Me.THEMES_MENU_TRON.ToolTipText = "Apply Theme: Tron"
        '
        'THEMES_MENU_THEMATRIX
        '
        Me.THEMES_MENU_THEMATRIX.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.THEMES_MENU_THEMATRIX.Name = "THEMES_MENU_THEMATRIX"
        Me.THEMES_MENU_THEMATRIX.Size = New System.Drawing.Size(179, 22)
        Me.THEMES_MENU_THEMATRIX.Text = "Theme: The Matrix"
        Me.THEMES_MENU_THEMATRIX.ToolTipText = "Apply Theme: The Matrix"
        '
        'USER_SETTINGS_MANAGEMENT_THEME
        '
        Me.USER_SETTINGS_MANAGEMENT_THEME.DropDown = Me.THEMES_MENU
        Me.USER_SETTINGS_MANAGEMENT_THEME.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_THEME.Image = My.Resources.Resources.ICON_SYSTRAY_REPAIR
        Me.USER_SETTINGS_MANAGEMENT_THEME.Name = "USER_SETTINGS_MANAGEMENT_THEME"
        Me.USER_SETTINGS_MANAGEMENT_THEME.Size = New System.Drawing.Size(342, 22)
        Me.USER_SETTINGS_MANAGEMENT_THEME.Text = "Change App Theme"
        '
        'SETTINGS_APP_OPACITY
        '
        Me.SETTINGS_APP_OPACITY.BackColor = System.Drawing.Color.Transparent
        Me.SETTINGS_APP_OPACITY.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.SETTINGS_APP_OPACITY.Location = New System.Drawing.Point(10, 76)
        Me.SETTINGS_APP_OPACITY.Name = "SETTINGS_APP_OPACITY"
        Me.SETTINGS_APP_OPACITY.Size = New System.Drawing.Size(316, 18)
        Me.SETTINGS_APP_OPACITY.TabIndex = 9950
        Me.SETTINGS_APP_OPACITY.Text = "Application Opacity: "
        '
        'TAB_CONTROL_MAIN_ABOUT
        '
        Me.TAB_CONTROL_MAIN_ABOUT.AutoScroll = True
        Me.TAB_CONTROL_MAIN_ABOUT.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_ABOUT.Controls.Add(Me.ABOUT_DONATE_LINKS)
        Me.TAB_CONTROL_MAIN_ABOUT.Controls.Add(Me.ABOUT_APP_GOAL)
        Me.TAB_CONTROL_MAIN_ABOUT.Controls.Add(Me.ABOUT_VERSIONS_COPYRIGHT)
        Me.TAB_CONTROL_MAIN_ABOUT.Controls.Add(Me.ABOUT_DULU_LOGO)
        Me.TAB_CONTROL_MAIN_ABOUT.Font = Nothing
        Me.TAB_CONTROL_MAIN_ABOUT.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_ABOUT.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_ABOUT.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_ABOUT.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_ABOUT.Name = "TAB_CONTROL_MAIN_ABOUT"
        Me.TAB_CONTROL_MAIN_ABOUT.Size = New System.Drawing.Size(1234, 666)
        Me.TAB_CONTROL_MAIN_ABOUT.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_ABOUT.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MAIN_ABOUT.TabIndex = 6
        Me.TAB_CONTROL_MAIN_ABOUT.Text = "About"
        Me.TAB_CONTROL_MAIN_ABOUT.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_ABOUT.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_ABOUT.ToolTipText = Nothing
        '
        'ABOUT_DONATE_LINKS
        '
        Me.ABOUT_DONATE_LINKS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ABOUT_DONATE_LINKS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ABOUT_DONATE_LINKS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ABOUT_DONATE_LINKS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ABOUT_DONATE_LINKS.ForeColor = System.Drawing.Color.Black
        Me.ABOUT_DONATE_LINKS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ABOUT_DONATE_LINKS.Location = New System.Drawing.Point(549, 135)
        Me.ABOUT_DONATE_LINKS.Name = "ABOUT_DONATE_LINKS"
        Me.ABOUT_DONATE_LINKS.Size = New System.Drawing.Size(120, 24)
        Me.ABOUT_DONATE_LINKS.TabIndex = 1182
        Me.ABOUT_DONATE_LINKS.Text = "DONATE / LINKS"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ABOUT_DONATE_LINKS, "Launches ED Forum Page for App Discussion")
        Me.ABOUT_DONATE_LINKS.UseVisualStyleBackColor = True
        '
        'ABOUT_APP_GOAL
        '
        Me.ABOUT_APP_GOAL.BackColor = System.Drawing.Color.Transparent
        Me.ABOUT_APP_GOAL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ABOUT_APP_GOAL.Location = New System.Drawing.Point(150, 164)
        Me.ABOUT_APP_GOAL.Name = "ABOUT_APP_GOAL"
        Me.ABOUT_APP_GOAL.Size = New System.Drawing.Size(900, 753)
        Me.ABOUT_APP_GOAL.TabIndex = 1180
        Me.ABOUT_APP_GOAL.Text = resources.GetString("ABOUT_APP_GOAL.Text")
        Me.ABOUT_APP_GOAL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ABOUT_VERSIONS_COPYRIGHT
        '
        Me.ABOUT_VERSIONS_COPYRIGHT.BackColor = System.Drawing.Color.Transparent
        Me.ABOUT_VERSIONS_COPYRIGHT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ABOUT_VERSIONS_COPYRIGHT.Location = New System.Drawing.Point(150, 112)
        Me.ABOUT_VERSIONS_COPYRIGHT.Name = "ABOUT_VERSIONS_COPYRIGHT"
        Me.ABOUT_VERSIONS_COPYRIGHT.Size = New System.Drawing.Size(900, 20)
        Me.ABOUT_VERSIONS_COPYRIGHT.TabIndex = 1179
        Me.ABOUT_VERSIONS_COPYRIGHT.Text = "App Version: X.0.0.0.XX | App Build: XX.XX.XXXX | © TellaTo Simulations 2020 " &
    "- Present | © TellaTo Graphics Studios 2009 - 2020" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ABOUT_VERSIONS_COPYRIGHT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ABOUT_DULU_LOGO
        '
        Me.ABOUT_DULU_LOGO.BackColor = System.Drawing.Color.Transparent
        Me.ABOUT_DULU_LOGO.BackgroundImage = My.Resources.Resources.DULU_LOGO_2023A
        Me.ABOUT_DULU_LOGO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ABOUT_DULU_LOGO.Location = New System.Drawing.Point(459, 0)
        Me.ABOUT_DULU_LOGO.Name = "ABOUT_DULU_LOGO"
        Me.ABOUT_DULU_LOGO.Size = New System.Drawing.Size(300, 110)
        Me.ABOUT_DULU_LOGO.TabIndex = 1175
        Me.ABOUT_DULU_LOGO.TabStop = False
        '
        'TAB_CONTROL_MAIN_TELDEVIK_PRODS
        '
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.AutoScroll = True
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.Controls.Add(Me.FLOW_PANEL_TELDEVIK_PRODS)
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.Font = Nothing
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.Name = "TAB_CONTROL_MAIN_TELDEVIK_PRODS"
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.Size = New System.Drawing.Size(1234, 666)
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.TabIndex = 10
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.Text = "Other TELDEVIK Products"
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_TELDEVIK_PRODS.ToolTipText = Nothing
        '
        'FLOW_PANEL_TELDEVIK_PRODS
        '
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_ED_PACK)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_MS_PACK)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_BP_PACK)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VFA25_PACK)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VFA84_PACK)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VFA103_PACK)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VFA143_PACK)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VFA151_PACK)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VX31_PACK)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_CAMO_PACK)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_AIDC_PACK)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_MOD_F5A_TANKS_PACK)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_BAJT)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_VF84_MOCKUP)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_SPLAT_CAMO)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_DIGITAL_CAMO)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_51FW_WEATHERED)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Controls.Add(Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_51FW_POLISHED)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLOW_PANEL_TELDEVIK_PRODS.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_TELDEVIK_PRODS.Name = "FLOW_PANEL_TELDEVIK_PRODS"
        Me.FLOW_PANEL_TELDEVIK_PRODS.Size = New System.Drawing.Size(1207, 880)
        Me.FLOW_PANEL_TELDEVIK_PRODS.TabIndex = 1485
        '
        'MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_ED_PACK
        '
        Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_ED_PACK.Controls.Add(Me.TELDEVIK_PRODUCT_LIVERY_EDPACK_LABEL_TITLE)
        Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_ED_PACK.Controls.Add(Me.TELDEVIK_PRODUCT_LIVERY_EDPACK_SHOP_BUTTON)
        Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_ED_PACK.Controls.Add(Me.TELDEVIK_PRODUCT_LIVERY_EDPACK_BUTTON)
        Me.MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_ED_PACK.Location = New System.Drawing.Point(3, 3)

    End Sub

End Class
