Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart67()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MODULE_INFO_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULE_INFO_SHOP.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MODULE_INFO_SHOP.ForeColor = System.Drawing.Color.Black
        Me.MODULE_INFO_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULE_INFO_SHOP.Location = New System.Drawing.Point(13, 352)
        Me.MODULE_INFO_SHOP.Name = "MODULE_INFO_SHOP"
        Me.MODULE_INFO_SHOP.Size = New System.Drawing.Size(175, 38)
        Me.MODULE_INFO_SHOP.TabIndex = 1118
        Me.MODULE_INFO_SHOP.Text = "PURCHASE MODULE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THROUGH EAGLE DYNAMICS"
        Me.MODULE_INFO_SHOP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULE_INFO_SHOP.UseVisualStyleBackColor = True
        '
        'MODULE_INFO_UNINSTALL
        '
        Me.MODULE_INFO_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULE_INFO_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULE_INFO_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULE_INFO_UNINSTALL.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MODULE_INFO_UNINSTALL.ForeColor = System.Drawing.Color.Black
        Me.MODULE_INFO_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULE_INFO_UNINSTALL.Location = New System.Drawing.Point(13, 309)
        Me.MODULE_INFO_UNINSTALL.Name = "MODULE_INFO_UNINSTALL"
        Me.MODULE_INFO_UNINSTALL.Size = New System.Drawing.Size(175, 38)
        Me.MODULE_INFO_UNINSTALL.TabIndex = 1117
        Me.MODULE_INFO_UNINSTALL.Text = "UNINSTALL MODULE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "USING DCS UPDATER"
        Me.MODULE_INFO_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULE_INFO_UNINSTALL.UseVisualStyleBackColor = True
        '
        'MODULE_INFO_INSTALL
        '
        Me.MODULE_INFO_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULE_INFO_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULE_INFO_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULE_INFO_INSTALL.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MODULE_INFO_INSTALL.ForeColor = System.Drawing.Color.Black
        Me.MODULE_INFO_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULE_INFO_INSTALL.Location = New System.Drawing.Point(13, 266)
        Me.MODULE_INFO_INSTALL.Name = "MODULE_INFO_INSTALL"
        Me.MODULE_INFO_INSTALL.Size = New System.Drawing.Size(175, 38)
        Me.MODULE_INFO_INSTALL.TabIndex = 1116
        Me.MODULE_INFO_INSTALL.Text = "INSTALL MODULE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "USING DCS UPDATER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULE_INFO_INSTALL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MODULE_INFO_INSTALL.UseVisualStyleBackColor = True
        '
        'MODULE_INFO_PANEL_FLOW
        '
        Me.MODULE_INFO_PANEL_FLOW.AutoScroll = True
        Me.MODULE_INFO_PANEL_FLOW.Controls.Add(Me.MODULE_INFO_MFG)
        Me.MODULE_INFO_PANEL_FLOW.Controls.Add(Me.MODULE_INFO_ROLE)
        Me.MODULE_INFO_PANEL_FLOW.Controls.Add(Me.MODULE_INFO_PRODUCTION)
        Me.MODULE_INFO_PANEL_FLOW.Controls.Add(Me.MODULE_INFO_SERVICE)
        Me.MODULE_INFO_PANEL_FLOW.Controls.Add(Me.MODULE_INFO_SUMMARY_PAGE)
        Me.MODULE_INFO_PANEL_FLOW.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.MODULE_INFO_PANEL_FLOW.Location = New System.Drawing.Point(195, 95)
        Me.MODULE_INFO_PANEL_FLOW.Name = "MODULE_INFO_PANEL_FLOW"
        Me.MODULE_INFO_PANEL_FLOW.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.MODULE_INFO_PANEL_FLOW.Size = New System.Drawing.Size(622, 440)
        Me.MODULE_INFO_PANEL_FLOW.TabIndex = 1115
        '
        'MODULE_INFO_MFG
        '
        Me.MODULE_INFO_MFG.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MODULE_INFO_MFG.Location = New System.Drawing.Point(3, 1)
        Me.MODULE_INFO_MFG.Name = "MODULE_INFO_MFG"
        Me.MODULE_INFO_MFG.Size = New System.Drawing.Size(616, 18)
        Me.MODULE_INFO_MFG.TabIndex = 1115
        Me.MODULE_INFO_MFG.Text = "Manufacturer:"
        '
        'MODULE_INFO_ROLE
        '
        Me.MODULE_INFO_ROLE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MODULE_INFO_ROLE.Location = New System.Drawing.Point(3, 19)
        Me.MODULE_INFO_ROLE.Name = "MODULE_INFO_ROLE"
        Me.MODULE_INFO_ROLE.Size = New System.Drawing.Size(616, 18)
        Me.MODULE_INFO_ROLE.TabIndex = 1116
        Me.MODULE_INFO_ROLE.Text = "Primary Role:"
        '
        'MODULE_INFO_PRODUCTION
        '
        Me.MODULE_INFO_PRODUCTION.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MODULE_INFO_PRODUCTION.Location = New System.Drawing.Point(3, 37)
        Me.MODULE_INFO_PRODUCTION.Name = "MODULE_INFO_PRODUCTION"
        Me.MODULE_INFO_PRODUCTION.Size = New System.Drawing.Size(616, 18)
        Me.MODULE_INFO_PRODUCTION.TabIndex = 1117
        Me.MODULE_INFO_PRODUCTION.Text = "Estimated Production:"
        '
        'MODULE_INFO_SERVICE
        '
        Me.MODULE_INFO_SERVICE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MODULE_INFO_SERVICE.Location = New System.Drawing.Point(3, 55)
        Me.MODULE_INFO_SERVICE.Name = "MODULE_INFO_SERVICE"
        Me.MODULE_INFO_SERVICE.Size = New System.Drawing.Size(616, 18)
        Me.MODULE_INFO_SERVICE.TabIndex = 1118
        Me.MODULE_INFO_SERVICE.Text = "Service Status:"
        '
        'MODULE_INFO_SUMMARY_PAGE
        '
        Me.MODULE_INFO_SUMMARY_PAGE.AutoSize = True
        Me.MODULE_INFO_SUMMARY_PAGE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MODULE_INFO_SUMMARY_PAGE.Location = New System.Drawing.Point(3, 73)
        Me.MODULE_INFO_SUMMARY_PAGE.Name = "MODULE_INFO_SUMMARY_PAGE"
        Me.MODULE_INFO_SUMMARY_PAGE.Size = New System.Drawing.Size(175, 19)
        Me.MODULE_INFO_SUMMARY_PAGE.TabIndex = 1119
        Me.MODULE_INFO_SUMMARY_PAGE.Text = "Aircraft / Module Summary"
        '
        'MODULE_INFO_PANEL_DIVIDER_001
        '
        Me.MODULE_INFO_PANEL_DIVIDER_001.IsDerivedStyle = True
        Me.MODULE_INFO_PANEL_DIVIDER_001.Location = New System.Drawing.Point(820, 102)
        Me.MODULE_INFO_PANEL_DIVIDER_001.Name = "MODULE_INFO_PANEL_DIVIDER_001"
        Me.MODULE_INFO_PANEL_DIVIDER_001.Orientation = MetroSet_UI.Enums.DividerStyle.Vertical
        Me.MODULE_INFO_PANEL_DIVIDER_001.Size = New System.Drawing.Size(4, 327)
        Me.MODULE_INFO_PANEL_DIVIDER_001.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULE_INFO_PANEL_DIVIDER_001.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULE_INFO_PANEL_DIVIDER_001.TabIndex = 1113
        Me.MODULE_INFO_PANEL_DIVIDER_001.TabStop = False
        Me.MODULE_INFO_PANEL_DIVIDER_001.Text = "MetroSetDivider6"
        Me.MODULE_INFO_PANEL_DIVIDER_001.ThemeAuthor = "Narwin"
        Me.MODULE_INFO_PANEL_DIVIDER_001.ThemeName = "MetroLight"
        Me.MODULE_INFO_PANEL_DIVIDER_001.Thickness = 1
        '
        'MODULE_INFO_PANEL_OPERATORS
        '
        Me.MODULE_INFO_PANEL_OPERATORS.AutoSize = True
        Me.MODULE_INFO_PANEL_OPERATORS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MODULE_INFO_PANEL_OPERATORS.Location = New System.Drawing.Point(827, 103)
        Me.MODULE_INFO_PANEL_OPERATORS.Name = "MODULE_INFO_PANEL_OPERATORS"
        Me.MODULE_INFO_PANEL_OPERATORS.Size = New System.Drawing.Size(82, 19)
        Me.MODULE_INFO_PANEL_OPERATORS.TabIndex = 1054
        Me.MODULE_INFO_PANEL_OPERATORS.Text = "Operator(s):"
        '
        'MODULE_INFO_BOXART
        '
        Me.MODULE_INFO_BOXART.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.MODULE_INFO_BOXART.Location = New System.Drawing.Point(13, 13)
        Me.MODULE_INFO_BOXART.Name = "MODULE_INFO_BOXART"
        Me.MODULE_INFO_BOXART.Size = New System.Drawing.Size(175, 247)
        Me.MODULE_INFO_BOXART.TabIndex = 1053
        Me.MODULE_INFO_BOXART.TabStop = False
        '
        'MODULE_INFO_HTML_YT_CODE
        '
        Me.MODULE_INFO_HTML_YT_CODE.Location = New System.Drawing.Point(13, 481)
        Me.MODULE_INFO_HTML_YT_CODE.Multiline = True
        Me.MODULE_INFO_HTML_YT_CODE.Name = "MODULE_INFO_HTML_YT_CODE"
        Me.MODULE_INFO_HTML_YT_CODE.Size = New System.Drawing.Size(100, 20)
        Me.MODULE_INFO_HTML_YT_CODE.TabIndex = 1047
        Me.MODULE_INFO_HTML_YT_CODE.Text = resources.GetString("MODULE_INFO_HTML_YT_CODE.Text")
        Me.MODULE_INFO_HTML_YT_CODE.Visible = False
        '
        'MODULE_INFO_STATE
        '
        Me.MODULE_INFO_STATE.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MODULE_INFO_STATE.Location = New System.Drawing.Point(282, 69)
        Me.MODULE_INFO_STATE.Name = "MODULE_INFO_STATE"
        Me.MODULE_INFO_STATE.Size = New System.Drawing.Size(820, 20)
        Me.MODULE_INFO_STATE.TabIndex = 1048
        Me.MODULE_INFO_STATE.Text = "STATUS: "
        Me.MODULE_INFO_STATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULE_INFO_PANEL_CLOSE_BUTTON
        '
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.BackColor = System.Drawing.Color.Transparent
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.FlatAppearance.BorderSize = 0
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.Font = New System.Drawing.Font("Segoe UI", 22.0!)
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.Location = New System.Drawing.Point(1197, 3)
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.Name = "MODULE_INFO_PANEL_CLOSE_BUTTON"
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.Size = New System.Drawing.Size(32, 32)
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.TabIndex = 1038
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.Text = "×"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULE_INFO_PANEL_CLOSE_BUTTON, "Close Module Information Page")
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.UseCompatibleTextRendering = True
        Me.MODULE_INFO_PANEL_CLOSE_BUTTON.UseVisualStyleBackColor = False
        '
        'MODULE_INFO_LOGO
        '
        Me.MODULE_INFO_LOGO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.MODULE_INFO_LOGO.Location = New System.Drawing.Point(192, 3)
        Me.MODULE_INFO_LOGO.Name = "MODULE_INFO_LOGO"
        Me.MODULE_INFO_LOGO.Size = New System.Drawing.Size(86, 86)
        Me.MODULE_INFO_LOGO.TabIndex = 1043
        Me.MODULE_INFO_LOGO.TabStop = False
        '
        'MODULE_INFO_RELDATE_VERSION
        '
        Me.MODULE_INFO_RELDATE_VERSION.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MODULE_INFO_RELDATE_VERSION.Location = New System.Drawing.Point(282, 50)
        Me.MODULE_INFO_RELDATE_VERSION.Name = "MODULE_INFO_RELDATE_VERSION"
        Me.MODULE_INFO_RELDATE_VERSION.Size = New System.Drawing.Size(820, 20)
        Me.MODULE_INFO_RELDATE_VERSION.TabIndex = 1041
        Me.MODULE_INFO_RELDATE_VERSION.Text = "RELEASE DATE: XX/XX/XXXX | VERSION: X.XX.XXXXX"
        Me.MODULE_INFO_RELDATE_VERSION.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULE_INFO_CATEGORY
        '
        Me.MODULE_INFO_CATEGORY.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MODULE_INFO_CATEGORY.Location = New System.Drawing.Point(282, 33)
        Me.MODULE_INFO_CATEGORY.Name = "MODULE_INFO_CATEGORY"
        Me.MODULE_INFO_CATEGORY.Size = New System.Drawing.Size(820, 17)
        Me.MODULE_INFO_CATEGORY.TabIndex = 1040
        Me.MODULE_INFO_CATEGORY.Text = "DCS SERIES | ASSET PACK"
        Me.MODULE_INFO_CATEGORY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULE_INFO_TITLE
        '
        Me.MODULE_INFO_TITLE.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MODULE_INFO_TITLE.Location = New System.Drawing.Point(279, 5)
        Me.MODULE_INFO_TITLE.Name = "MODULE_INFO_TITLE"
        Me.MODULE_INFO_TITLE.Size = New System.Drawing.Size(820, 27)
        Me.MODULE_INFO_TITLE.TabIndex = 1039
        Me.MODULE_INFO_TITLE.Text = "DCS: MODULE NAME"
        Me.MODULE_INFO_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TAB_CONTROL_MAIN_ADV_UPDATER
        '
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_EMBEDDED_SETTINGS_HEADER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_REFERENCES_LABEL_HEADER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_UPDATE_ALL_LABEL_HEADER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_MANUAL_INIT_LABEL_HEADER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_USE_LOCAL_SOURCES)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_RECOM_SHADERS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_PURGE_SHADERS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_UPDATER_SILENT_MODE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_EXTRA_SETTINGS_LABEL_HEADER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_LABEL)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_LABEL)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_CHANGE_LOCALES_HEADER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_LANGUAGES_LICENSES_HEADER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_UPDATE_USER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_SWITCH_USERVER_INFO)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_SWITCH_USERVER_HEADER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_SWITCH_BUILDS_HEADER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_HEADER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.PANELTEXTBOX_ADVUPDATE_USRSPEC_CUSTOMVERSION)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.PANELTEXTBOX_ADVUPDATE_USRSPEC_CUSTOMBRANCH)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_RECOMPILE_SHADERS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_ADV_UPDATER_CLEAR_CACHE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_ED_INSTALLERS_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_LAUNCH_MODE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_UPDATE_ALL_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL_TIME_PICKER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_DXDIAG_GEN_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_ED_STABLE_CHANGELOGS_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_UPDATE_ALPHA)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_UPDATE_BETA)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_UPDATE_REL)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_APPLY_LOCAL_CHANGE_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_UPDATER_SETTINGS_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_MODULE_IDS_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_LEGACY_BUILDS_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_ACTIVE_BUILDS_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_UPDATER_USE_BUTTON)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_A10C_LICENSE_COMBOBOX)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_KA50_LICENSE_COMBOBOX)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_TRAINING_LANG_COMBOBOX)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_NEWINSTBRANCH)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_LOCALSOURCE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_UPDATER_LAUNCH)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_UPDATER_SILENT)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_BRANCH_COMBOBOX)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_MANUALLY_INIT_MERGED)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_CUSTOM_BRANCH)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_CUSTOM_VERSION)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_KA50_LICENCE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_A10C_LICENCE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_TRAIN_LICENCE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_LAUNCH_AFTER_UPDATE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Font = Nothing
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Name = "TAB_CONTROL_MAIN_ADV_UPDATER"
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Size = New System.Drawing.Size(1234, 666)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.TabIndex = 2
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Text = "Advanced Updater Options"
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.ToolTipText = Nothing
        '
        'ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH
        '
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.IsDerivedStyle = True
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Location = New System.Drawing.Point(811, 127)
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Name = "ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH"
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Switched = False
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.TabIndex = 9951
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.ThemeAuthor = "Narwin"
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH, "Allows multiple instances of DCS_Updater to run at the same time.")
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'ADV_UPD_OPTIONS_MULTIPLE_UPDATERS
        '
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS.Location = New System.Drawing.Point(440, 129)
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS.Name = "ADV_UPD_OPTIONS_MULTIPLE_UPDATERS"
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS.Size = New System.Drawing.Size(366, 18)
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS.TabIndex = 9950
        Me.ADV_UPD_OPTIONS_MULTIPLE_UPDATERS.Text = "Allow multiple updater instances"
        '
        'ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON
        '
        Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON.BackColor = System.Drawing.Color.White
        Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON.Location = New System.Drawing.Point(448, 497)
        Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON.Name = "ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON"
        Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON.Size = New System.Drawing.Size(194, 22)
        Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON.TabIndex = 9949
        Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON.Text = "MANAGE BUILD ORDER"
        Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON, "Click to set update all builds order.")
        Me.ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON.UseVisualStyleBackColor = True
        '
        'ADV_UPD_OPTIONS_EMBEDDED_SETTINGS_HEADER
        '
        Me.ADV_UPD_OPTIONS_EMBEDDED_SETTINGS_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_EMBEDDED_SETTINGS_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_EMBEDDED_SETTINGS_HEADER.Location = New System.Drawing.Point(950, 410)
        Me.ADV_UPD_OPTIONS_EMBEDDED_SETTINGS_HEADER.Name = "ADV_UPD_OPTIONS_EMBEDDED_SETTINGS_HEADER"
        Me.ADV_UPD_OPTIONS_EMBEDDED_SETTINGS_HEADER.Size = New System.Drawing.Size(230, 18)
        Me.ADV_UPD_OPTIONS_EMBEDDED_SETTINGS_HEADER.TabIndex = 9948
        Me.ADV_UPD_OPTIONS_EMBEDDED_SETTINGS_HEADER.Text = "Embedded Updater Settings"
        '
        'ADV_UPD_OPTIONS_REFERENCES_LABEL_HEADER
        '
        Me.ADV_UPD_OPTIONS_REFERENCES_LABEL_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_REFERENCES_LABEL_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_REFERENCES_LABEL_HEADER.Location = New System.Drawing.Point(950, 25)
        Me.ADV_UPD_OPTIONS_REFERENCES_LABEL_HEADER.Name = "ADV_UPD_OPTIONS_REFERENCES_LABEL_HEADER"
        Me.ADV_UPD_OPTIONS_REFERENCES_LABEL_HEADER.Size = New System.Drawing.Size(230, 18)
        Me.ADV_UPD_OPTIONS_REFERENCES_LABEL_HEADER.TabIndex = 9947
        Me.ADV_UPD_OPTIONS_REFERENCES_LABEL_HEADER.Text = "Installer / Updater References"
        '
        'ADV_UPD_OPTIONS_UPDATE_ALL_LABEL_HEADER
        '
        Me.ADV_UPD_OPTIONS_UPDATE_ALL_LABEL_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_UPDATE_ALL_LABEL_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_UPDATE_ALL_LABEL_HEADER.Location = New System.Drawing.Point(425, 449)
        Me.ADV_UPD_OPTIONS_UPDATE_ALL_LABEL_HEADER.Name = "ADV_UPD_OPTIONS_UPDATE_ALL_LABEL_HEADER"
        Me.ADV_UPD_OPTIONS_UPDATE_ALL_LABEL_HEADER.Size = New System.Drawing.Size(446, 18)
        Me.ADV_UPD_OPTIONS_UPDATE_ALL_LABEL_HEADER.TabIndex = 9945
        Me.ADV_UPD_OPTIONS_UPDATE_ALL_LABEL_HEADER.Text = "Update all builds at set system time (Req. Windows UAC to be off)"
        '
        'ADV_UPD_OPTIONS_MAN_INIT_BRANCH
        '
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH.Location = New System.Drawing.Point(445, 252)
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH.Name = "ADV_UPD_OPTIONS_MAN_INIT_BRANCH"
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH.Size = New System.Drawing.Size(191, 18)
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH.TabIndex = 9943
        Me.ADV_UPD_OPTIONS_MAN_INIT_BRANCH.Text = "Select Branch for new install"
        '
        'ADV_UPD_OPTIONS_MANUAL_INIT_LABEL_HEADER
        '
        Me.ADV_UPD_OPTIONS_MANUAL_INIT_LABEL_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_MANUAL_INIT_LABEL_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_MANUAL_INIT_LABEL_HEADER.Location = New System.Drawing.Point(425, 230)
        Me.ADV_UPD_OPTIONS_MANUAL_INIT_LABEL_HEADER.Name = "ADV_UPD_OPTIONS_MANUAL_INIT_LABEL_HEADER"
        Me.ADV_UPD_OPTIONS_MANUAL_INIT_LABEL_HEADER.Size = New System.Drawing.Size(334, 18)
        Me.ADV_UPD_OPTIONS_MANUAL_INIT_LABEL_HEADER.TabIndex = 9942
        Me.ADV_UPD_OPTIONS_MANUAL_INIT_LABEL_HEADER.Text = "Manually initialize and install w/ DCS_Updater"
        '
        'ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES
        '
        Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES.BackColor = System.Drawing.Color.White
        Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES.Location = New System.Drawing.Point(596, 181)
        Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES.Name = "ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES"
        Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES.Size = New System.Drawing.Size(210, 22)
        Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES.TabIndex = 9941
        Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES.Text = "MANAGE LOCAL SOURCES"
        Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES, "Click to select local sources for each build slot to check before downloading up" &
        "dates from ED's Servers")
        Me.ADV_UPD_OPTIONS_MANAGE_LOCAL_SOURCES.UseVisualStyleBackColor = True
        '
        'ADV_UPD_OPTIONS_USE_LOCAL_SOURCES
        '
        Me.ADV_UPD_OPTIONS_USE_LOCAL_SOURCES.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_USE_LOCAL_SOURCES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_USE_LOCAL_SOURCES.Location = New System.Drawing.Point(440, 183)
        Me.ADV_UPD_OPTIONS_USE_LOCAL_SOURCES.Name = "ADV_UPD_OPTIONS_USE_LOCAL_SOURCES"
        Me.ADV_UPD_OPTIONS_USE_LOCAL_SOURCES.Size = New System.Drawing.Size(366, 18)
        Me.ADV_UPD_OPTIONS_USE_LOCAL_SOURCES.TabIndex = 9940
        Me.ADV_UPD_OPTIONS_USE_LOCAL_SOURCES.Text = "Use local sources"
        '
        'ADV_UPD_OPTIONS_RECOM_SHADERS
        '
        Me.ADV_UPD_OPTIONS_RECOM_SHADERS.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_RECOM_SHADERS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_RECOM_SHADERS.Location = New System.Drawing.Point(440, 102)
        Me.ADV_UPD_OPTIONS_RECOM_SHADERS.Name = "ADV_UPD_OPTIONS_RECOM_SHADERS"
        Me.ADV_UPD_OPTIONS_RECOM_SHADERS.Size = New System.Drawing.Size(366, 18)
        Me.ADV_UPD_OPTIONS_RECOM_SHADERS.TabIndex = 9938
        Me.ADV_UPD_OPTIONS_RECOM_SHADERS.Text = "Launch repair after purge to re-compile shaders"
        '
        'ADV_UPD_OPTIONS_PURGE_SHADERS
        '
        Me.ADV_UPD_OPTIONS_PURGE_SHADERS.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_PURGE_SHADERS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_PURGE_SHADERS.Location = New System.Drawing.Point(440, 75)
        Me.ADV_UPD_OPTIONS_PURGE_SHADERS.Name = "ADV_UPD_OPTIONS_PURGE_SHADERS"
        Me.ADV_UPD_OPTIONS_PURGE_SHADERS.Size = New System.Drawing.Size(366, 18)
        Me.ADV_UPD_OPTIONS_PURGE_SHADERS.TabIndex = 9937
        Me.ADV_UPD_OPTIONS_PURGE_SHADERS.Text = "Purge shader cache after update (sim and user profile)"
        '
        'ADV_UPD_OPTIONS_UPDATER_SILENT_MODE
        '
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT_MODE.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT_MODE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT_MODE.Location = New System.Drawing.Point(440, 48)
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT_MODE.Name = "ADV_UPD_OPTIONS_UPDATER_SILENT_MODE"
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT_MODE.Size = New System.Drawing.Size(366, 18)
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT_MODE.TabIndex = 9936
        Me.ADV_UPD_OPTIONS_UPDATER_SILENT_MODE.Text = "DCS Updater in Silent mode (no prompts)"
        '
        'ADV_UPD_OPTIONS_EXTRA_SETTINGS_LABEL_HEADER
        '
        Me.ADV_UPD_OPTIONS_EXTRA_SETTINGS_LABEL_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_EXTRA_SETTINGS_LABEL_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_EXTRA_SETTINGS_LABEL_HEADER.Location = New System.Drawing.Point(425, 25)
        Me.ADV_UPD_OPTIONS_EXTRA_SETTINGS_LABEL_HEADER.Name = "ADV_UPD_OPTIONS_EXTRA_SETTINGS_LABEL_HEADER"
        Me.ADV_UPD_OPTIONS_EXTRA_SETTINGS_LABEL_HEADER.Size = New System.Drawing.Size(334, 18)
        Me.ADV_UPD_OPTIONS_EXTRA_SETTINGS_LABEL_HEADER.TabIndex = 9935
        Me.ADV_UPD_OPTIONS_EXTRA_SETTINGS_LABEL_HEADER.Text = "Updater extra settings"
        '
        'ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE
        '
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Location = New System.Drawing.Point(155, 586)
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Name = "ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE"
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Size = New System.Drawing.Size(40, 18)
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.TabIndex = 9934
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text = "VAL"
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME
        '
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Location = New System.Drawing.Point(197, 586)
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Name = "ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME"
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Size = New System.Drawing.Size(185, 18)
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.TabIndex = 9933
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text = "CURRENT LOCALIZATION"
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_LABEL
        '
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_LABEL.Location = New System.Drawing.Point(18, 586)
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_LABEL.Name = "ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_LABEL"
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_LABEL.Size = New System.Drawing.Size(130, 18)
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_LABEL.TabIndex = 9932
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_LABEL.Text = "CURRENT LOCAL:"
        Me.ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE
        '
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Location = New System.Drawing.Point(155, 565)
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Name = "ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE"
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Size = New System.Drawing.Size(40, 18)
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.TabIndex = 9931
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "VAL"
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME
        '
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Location = New System.Drawing.Point(197, 565)
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Name = "ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME"
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Size = New System.Drawing.Size(185, 18)
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.TabIndex = 9930
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "CURRENT LOCALIZATION"
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_LABEL
        '
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_LABEL.Location = New System.Drawing.Point(18, 565)
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_LABEL.Name = "ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_LABEL"
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_LABEL.Size = New System.Drawing.Size(130, 18)
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_LABEL.TabIndex = 9929
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_LABEL.Text = "CURRENT LOCAL:"
        Me.ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ADV_UPD_OPTIONS_CHANGE_LOCALES_HEADER
        '
        Me.ADV_UPD_OPTIONS_CHANGE_LOCALES_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_CHANGE_LOCALES_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_CHANGE_LOCALES_HEADER.Location = New System.Drawing.Point(18, 541)
        Me.ADV_UPD_OPTIONS_CHANGE_LOCALES_HEADER.Name = "ADV_UPD_OPTIONS_CHANGE_LOCALES_HEADER"
        Me.ADV_UPD_OPTIONS_CHANGE_LOCALES_HEADER.Size = New System.Drawing.Size(334, 18)
        Me.ADV_UPD_OPTIONS_CHANGE_LOCALES_HEADER.TabIndex = 9928
        Me.ADV_UPD_OPTIONS_CHANGE_LOCALES_HEADER.Text = "Change between available localizations"
        '
        'ADV_UPD_OPTIONS_LANGUAGES_LICENSES_HEADER
        '
        Me.ADV_UPD_OPTIONS_LANGUAGES_LICENSES_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_LANGUAGES_LICENSES_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_LANGUAGES_LICENSES_HEADER.Location = New System.Drawing.Point(18, 435)
        Me.ADV_UPD_OPTIONS_LANGUAGES_LICENSES_HEADER.Name = "ADV_UPD_OPTIONS_LANGUAGES_LICENSES_HEADER"
        Me.ADV_UPD_OPTIONS_LANGUAGES_LICENSES_HEADER.Size = New System.Drawing.Size(334, 18)
        Me.ADV_UPD_OPTIONS_LANGUAGES_LICENSES_HEADER.TabIndex = 9924
        Me.ADV_UPD_OPTIONS_LANGUAGES_LICENSES_HEADER.Text = "Language / License configuration"
        '
        'ADV_UPD_OPTIONS_UPDATE_USER
        '
        Me.ADV_UPD_OPTIONS_UPDATE_USER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ADV_UPD_OPTIONS_UPDATE_USER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_UPD_OPTIONS_UPDATE_USER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADV_UPD_OPTIONS_UPDATE_USER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ADV_UPD_OPTIONS_UPDATE_USER.ForeColor = System.Drawing.Color.Black
        Me.ADV_UPD_OPTIONS_UPDATE_USER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ADV_UPD_OPTIONS_UPDATE_USER.Location = New System.Drawing.Point(32, 292)
        Me.ADV_UPD_OPTIONS_UPDATE_USER.Name = "ADV_UPD_OPTIONS_UPDATE_USER"
        Me.ADV_UPD_OPTIONS_UPDATE_USER.Size = New System.Drawing.Size(250, 55)
        Me.ADV_UPD_OPTIONS_UPDATE_USER.TabIndex = 4503
        Me.ADV_UPD_OPTIONS_UPDATE_USER.Text = "UPDATE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TO THE USER SPECIFIED BUILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( X.X.X.XXXXX )"
        Me.ADV_UPD_OPTIONS_UPDATE_USER.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_UPD_OPTIONS_UPDATE_USER, "Update to a User Specified Branch/Build")
        Me.ADV_UPD_OPTIONS_UPDATE_USER.UseVisualStyleBackColor = True
        '
        'ADV_UPD_OPTIONS_SWITCH_USERVER_INFO
        '
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_INFO.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_INFO.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_INFO.Location = New System.Drawing.Point(29, 250)
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_INFO.Name = "ADV_UPD_OPTIONS_SWITCH_USERVER_INFO"
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_INFO.Size = New System.Drawing.Size(386, 45)
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_INFO.TabIndex = 9921
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_INFO.Text = "Choose a branch, enter version number and click update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "* Note: not all versions are retained on the updater s" &
    "ervers"
        '
        'ADV_UPD_OPTIONS_SWITCH_USERVER_HEADER
        '
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_HEADER.Location = New System.Drawing.Point(18, 230)
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_HEADER.Name = "ADV_UPD_OPTIONS_SWITCH_USERVER_HEADER"
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_HEADER.Size = New System.Drawing.Size(334, 18)
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_HEADER.TabIndex = 9920
        Me.ADV_UPD_OPTIONS_SWITCH_USERVER_HEADER.Text = "Update to a user specified branch / version"
        '
        'ADV_UPD_OPTIONS_SWITCH_BUILDS_HEADER
        '
        Me.ADV_UPD_OPTIONS_SWITCH_BUILDS_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_SWITCH_BUILDS_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_SWITCH_BUILDS_HEADER.Location = New System.Drawing.Point(18, 25)
        Me.ADV_UPD_OPTIONS_SWITCH_BUILDS_HEADER.Name = "ADV_UPD_OPTIONS_SWITCH_BUILDS_HEADER"
        Me.ADV_UPD_OPTIONS_SWITCH_BUILDS_HEADER.Size = New System.Drawing.Size(334, 18)
        Me.ADV_UPD_OPTIONS_SWITCH_BUILDS_HEADER.TabIndex = 9919
        Me.ADV_UPD_OPTIONS_SWITCH_BUILDS_HEADER.Text = "Update to / Change between available branches"
        '
        'ADV_UPD_OPTIONS_HEADER
        '
        Me.ADV_UPD_OPTIONS_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.ADV_UPD_OPTIONS_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.ADV_UPD_OPTIONS_HEADER.Location = New System.Drawing.Point(302, 0)
        Me.ADV_UPD_OPTIONS_HEADER.Name = "ADV_UPD_OPTIONS_HEADER"
        Me.ADV_UPD_OPTIONS_HEADER.Size = New System.Drawing.Size(632, 18)
        Me.ADV_UPD_OPTIONS_HEADER.TabIndex = 9918
        Me.ADV_UPD_OPTIONS_HEADER.Text = "Recommended only for advanced users, Improper use of these functions can corrupt " &
    "your install."
        Me.ADV_UPD_OPTIONS_HEADER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS
        '
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.ForeColor = System.Drawing.Color.Black
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.Location = New System.Drawing.Point(971, 137)
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.Name = "ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS"
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.Size = New System.Drawing.Size(256, 40)
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.TabIndex = 9914
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.Text = "Open Beta Branch Change Logs"
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS, "ED Website - Change Logs for Each Update")
        Me.ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.UseVisualStyleBackColor = True
        '
        'PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH
        '
        Me.PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH.Controls.Add(Me.ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX)
        Me.PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH.Location = New System.Drawing.Point(681, 273)
        Me.PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH.Name = "PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH"
        Me.PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH.Size = New System.Drawing.Size(190, 22)
        Me.PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH.TabIndex = 9913
        Me.PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH.Visible = False
        '
        'ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX
        '
        Me.ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        Me.ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.MaxLength = 50
        Me.ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.Multiline = True
        Me.ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.Name = "ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX"
        Me.ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.Size = New System.Drawing.Size(188, 20)
        Me.ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.TabIndex = 4517
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX, "Enter Branch Name")
        '
        'PANELTEXTBOX_ADVUPDATE_USRSPEC_CUSTOMVERSION
        '
        Me.PANELTEXTBOX_ADVUPDATE_USRSPEC_CUSTOMVERSION.Controls.Add(Me.ADV_UPD_OPTIONS_VERSION_TEXTBOX)
    End Sub

End Class
