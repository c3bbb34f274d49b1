Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart42()
        '
        'Button_UPDATER_SETTINGS
        '
        Button_UPDATER_SETTINGS.BackgroundImageLayout = ImageLayout.Stretch
        Button_UPDATER_SETTINGS.Cursor = Cursors.Hand
        Button_UPDATER_SETTINGS.FlatStyle = FlatStyle.Flat
        Button_UPDATER_SETTINGS.Font = New Font("Segoe UI", 10.0!)
        Button_UPDATER_SETTINGS.ForeColor = Color.Black
        Button_UPDATER_SETTINGS.ImageAlign = ContentAlignment.MiddleRight
        Button_UPDATER_SETTINGS.Location = New Point(971, 433)
        Button_UPDATER_SETTINGS.Name = "Button_UPDATER_SETTINGS"
        Button_UPDATER_SETTINGS.Size = New Size(154, 24)
        Button_UPDATER_SETTINGS.TabIndex = 4509
        Button_UPDATER_SETTINGS.Text = "ED Updater Settings"
        Button_UPDATER_SETTINGS.TextAlign = ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_UPDATER_SETTINGS, "Embedded ED Updater Settings Dialog")
        Button_UPDATER_SETTINGS.UseCompatibleTextRendering = True
        Button_UPDATER_SETTINGS.UseVisualStyleBackColor = True
        '
        'Button_MODULE_IDS
        '
        Button_MODULE_IDS.BackgroundImageLayout = ImageLayout.Stretch
        Button_MODULE_IDS.Cursor = Cursors.Hand
        Button_MODULE_IDS.FlatStyle = FlatStyle.Flat
        Button_MODULE_IDS.Font = New Font("Segoe UI", 10.0!)
        Button_MODULE_IDS.ForeColor = Color.Black
        Button_MODULE_IDS.ImageAlign = ContentAlignment.MiddleRight
        Button_MODULE_IDS.Location = New Point(971, 272)
        Button_MODULE_IDS.Name = "Button_MODULE_IDS"
        Button_MODULE_IDS.Size = New Size(256, 40)
        Button_MODULE_IDS.TabIndex = 4526
        Button_MODULE_IDS.Text = "Supported Module IDs List"
        Button_MODULE_IDS.TextAlign = ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_MODULE_IDS, "ED Forums - Supported Module IDs List")
        Button_MODULE_IDS.UseVisualStyleBackColor = True
        '
        'Button_LEGACY_BUILDS
        '
        Button_LEGACY_BUILDS.BackgroundImageLayout = ImageLayout.Stretch
        Button_LEGACY_BUILDS.Cursor = Cursors.Hand
        Button_LEGACY_BUILDS.FlatStyle = FlatStyle.Flat
        Button_LEGACY_BUILDS.Font = New Font("Segoe UI", 10.0!)
        Button_LEGACY_BUILDS.ForeColor = Color.Black
        Button_LEGACY_BUILDS.ImageAlign = ContentAlignment.MiddleRight
        Button_LEGACY_BUILDS.Location = New Point(971, 227)
        Button_LEGACY_BUILDS.Name = "Button_LEGACY_BUILDS"
        Button_LEGACY_BUILDS.Size = New Size(256, 40)
        Button_LEGACY_BUILDS.TabIndex = 4525
        Button_LEGACY_BUILDS.Text = "Legacy Version Numbers List"
        Button_LEGACY_BUILDS.TextAlign = ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_LEGACY_BUILDS, "ED Forums - Legacy Versions List")
        Button_LEGACY_BUILDS.UseVisualStyleBackColor = True
        '
        'Button_ACTIVE_BUILDS
        '
        Button_ACTIVE_BUILDS.BackgroundImageLayout = ImageLayout.Stretch
        Button_ACTIVE_BUILDS.Cursor = Cursors.Hand
        Button_ACTIVE_BUILDS.FlatStyle = FlatStyle.Flat
        Button_ACTIVE_BUILDS.Font = New Font("Segoe UI", 10.0!)
        Button_ACTIVE_BUILDS.ForeColor = Color.Black
        Button_ACTIVE_BUILDS.ImageAlign = ContentAlignment.MiddleRight
        Button_ACTIVE_BUILDS.Location = New Point(971, 182)
        Button_ACTIVE_BUILDS.Name = "Button_ACTIVE_BUILDS"
        Button_ACTIVE_BUILDS.Size = New Size(256, 40)
        Button_ACTIVE_BUILDS.TabIndex = 4524
        Button_ACTIVE_BUILDS.Text = "Supported Version Numbers List"
        Button_ACTIVE_BUILDS.TextAlign = ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_ACTIVE_BUILDS, "ED Forums - Supported Versions List")
        Button_ACTIVE_BUILDS.UseVisualStyleBackColor = True
        '
        'Button_UPDATER_USE
        '
        Button_UPDATER_USE.BackgroundImageLayout = ImageLayout.Stretch
        Button_UPDATER_USE.Cursor = Cursors.Hand
        Button_UPDATER_USE.FlatStyle = FlatStyle.Flat
        Button_UPDATER_USE.Font = New Font("Segoe UI", 10.0!)
        Button_UPDATER_USE.ForeColor = Color.Black
        Button_UPDATER_USE.ImageAlign = ContentAlignment.MiddleRight
        Button_UPDATER_USE.Location = New Point(971, 47)
        Button_UPDATER_USE.Name = "Button_UPDATER_USE"
        Button_UPDATER_USE.Size = New Size(256, 40)
        Button_UPDATER_USE.TabIndex = 4522
        Button_UPDATER_USE.Text = "ED Updater Commands / Usage"
        Button_UPDATER_USE.TextAlign = ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_UPDATER_USE, "ED Forums - Guide to using ED Updater")
        Button_UPDATER_USE.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_WARNING
        '
        MetroSetLabel_WARNING.Font = New Font("Segoe UI", 10.0!, FontStyle.Underline)
        MetroSetLabel_WARNING.IsDerivedStyle = True
        MetroSetLabel_WARNING.Location = New Point(304, 0)
        MetroSetLabel_WARNING.Name = "MetroSetLabel_WARNING"
        MetroSetLabel_WARNING.Size = New Size(628, 19)
        MetroSetLabel_WARNING.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_WARNING.StyleManager = StyleManager1
        MetroSetLabel_WARNING.TabIndex = 1219
        MetroSetLabel_WARNING.Text = "Recommended Only For Advanced Users, Improper Use of these Functions can corrupt" &
    " your install."
        MetroSetLabel_WARNING.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_WARNING.ThemeAuthor = "Narwin"
        MetroSetLabel_WARNING.ThemeName = "MetroLight"
        '
        'MetroSetLabel_REFERENCES
        '
        MetroSetLabel_REFERENCES.Font = New Font("Segoe UI", 10.0!, FontStyle.Underline)
        MetroSetLabel_REFERENCES.IsDerivedStyle = True
        MetroSetLabel_REFERENCES.Location = New Point(957, 25)
        MetroSetLabel_REFERENCES.Name = "MetroSetLabel_REFERENCES"
        MetroSetLabel_REFERENCES.Size = New Size(270, 19)
        MetroSetLabel_REFERENCES.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_REFERENCES.StyleManager = StyleManager1
        MetroSetLabel_REFERENCES.TabIndex = 1218
        MetroSetLabel_REFERENCES.Text = "Installer / Updater References"
        MetroSetLabel_REFERENCES.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_REFERENCES.ThemeAuthor = "Narwin"
        MetroSetLabel_REFERENCES.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_A10C_License
        '
        MetroSetComboBox_A10C_License.AllowDrop = True
        MetroSetComboBox_A10C_License.ArrowColor = Color.FromArgb(CByte(150), CByte(150), CByte(150))
        MetroSetComboBox_A10C_License.BackColor = Color.Transparent
        MetroSetComboBox_A10C_License.BackgroundColor = Color.FromArgb(CByte(238), CByte(238), CByte(238))
        MetroSetComboBox_A10C_License.BorderColor = Color.FromArgb(CByte(150), CByte(150), CByte(150))
        MetroSetComboBox_A10C_License.CausesValidation = False
        MetroSetComboBox_A10C_License.Cursor = Cursors.Hand
        MetroSetComboBox_A10C_License.DisabledBackColor = Color.FromArgb(CByte(204), CByte(204), CByte(204))
        MetroSetComboBox_A10C_License.DisabledBorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetComboBox_A10C_License.DisabledForeColor = Color.FromArgb(CByte(136), CByte(136), CByte(136))
        MetroSetComboBox_A10C_License.DrawMode = DrawMode.OwnerDrawFixed
        MetroSetComboBox_A10C_License.DropDownStyle = ComboBoxStyle.DropDownList
        MetroSetComboBox_A10C_License.Font = New Font("Segoe UI", 11.25!)
        MetroSetComboBox_A10C_License.FormattingEnabled = True
        MetroSetComboBox_A10C_License.IsDerivedStyle = True
        MetroSetComboBox_A10C_License.ItemHeight = 16
        MetroSetComboBox_A10C_License.Items.AddRange(New Object() {"English License", "Russian License"})
        MetroSetComboBox_A10C_License.Location = New Point(162, 469)
        MetroSetComboBox_A10C_License.Name = "MetroSetComboBox_A10C_License"
        MetroSetComboBox_A10C_License.SelectedItemBackColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetComboBox_A10C_License.SelectedItemForeColor = Color.White
        MetroSetComboBox_A10C_License.Size = New Size(153, 22)
        MetroSetComboBox_A10C_License.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_A10C_License.StyleManager = StyleManager1
        MetroSetComboBox_A10C_License.TabIndex = 4514
        MetroSetComboBox_A10C_License.ThemeAuthor = "Narwin"
        MetroSetComboBox_A10C_License.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_A10C_License, "Set A-10C License")
        '
        'MetroSetComboBox_KA50_License
        '
        MetroSetComboBox_KA50_License.AllowDrop = True
        MetroSetComboBox_KA50_License.ArrowColor = Color.FromArgb(CByte(150), CByte(150), CByte(150))
        MetroSetComboBox_KA50_License.BackColor = Color.Transparent
        MetroSetComboBox_KA50_License.BackgroundColor = Color.FromArgb(CByte(238), CByte(238), CByte(238))
        MetroSetComboBox_KA50_License.BorderColor = Color.FromArgb(CByte(150), CByte(150), CByte(150))
        MetroSetComboBox_KA50_License.CausesValidation = False
        MetroSetComboBox_KA50_License.Cursor = Cursors.Hand
        MetroSetComboBox_KA50_License.DisabledBackColor = Color.FromArgb(CByte(204), CByte(204), CByte(204))
        MetroSetComboBox_KA50_License.DisabledBorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetComboBox_KA50_License.DisabledForeColor = Color.FromArgb(CByte(136), CByte(136), CByte(136))
        MetroSetComboBox_KA50_License.DrawMode = DrawMode.OwnerDrawFixed
        MetroSetComboBox_KA50_License.DropDownStyle = ComboBoxStyle.DropDownList
        MetroSetComboBox_KA50_License.Font = New Font("Segoe UI", 11.25!)
        MetroSetComboBox_KA50_License.FormattingEnabled = True
        MetroSetComboBox_KA50_License.IsDerivedStyle = True
        MetroSetComboBox_KA50_License.ItemHeight = 16
        MetroSetComboBox_KA50_License.Items.AddRange(New Object() {"English License", "Russian License", "English Upgrade License", "Russian Upgrade License"})
        MetroSetComboBox_KA50_License.Location = New Point(162, 496)
        MetroSetComboBox_KA50_License.Name = "MetroSetComboBox_KA50_License"
        MetroSetComboBox_KA50_License.SelectedItemBackColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetComboBox_KA50_License.SelectedItemForeColor = Color.White
        MetroSetComboBox_KA50_License.Size = New Size(153, 22)
        MetroSetComboBox_KA50_License.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_KA50_License.StyleManager = StyleManager1
        MetroSetComboBox_KA50_License.TabIndex = 4515
        MetroSetComboBox_KA50_License.ThemeAuthor = "Narwin"
        MetroSetComboBox_KA50_License.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_KA50_License, "Set KA-50 License")
        '
        'MetroSetComboBox_Train_LANG
        '
        MetroSetComboBox_Train_LANG.AllowDrop = True
        MetroSetComboBox_Train_LANG.ArrowColor = Color.FromArgb(CByte(150), CByte(150), CByte(150))
        MetroSetComboBox_Train_LANG.BackColor = Color.Transparent
        MetroSetComboBox_Train_LANG.BackgroundColor = Color.FromArgb(CByte(238), CByte(238), CByte(238))
        MetroSetComboBox_Train_LANG.BorderColor = Color.FromArgb(CByte(150), CByte(150), CByte(150))
        MetroSetComboBox_Train_LANG.CausesValidation = False
        MetroSetComboBox_Train_LANG.Cursor = Cursors.Hand
        MetroSetComboBox_Train_LANG.DisabledBackColor = Color.FromArgb(CByte(204), CByte(204), CByte(204))
        MetroSetComboBox_Train_LANG.DisabledBorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetComboBox_Train_LANG.DisabledForeColor = Color.FromArgb(CByte(136), CByte(136), CByte(136))
        MetroSetComboBox_Train_LANG.DrawMode = DrawMode.OwnerDrawFixed
        MetroSetComboBox_Train_LANG.DropDownStyle = ComboBoxStyle.DropDownList
        MetroSetComboBox_Train_LANG.Font = New Font("Segoe UI", 11.25!)
        MetroSetComboBox_Train_LANG.FormattingEnabled = True
        MetroSetComboBox_Train_LANG.IsDerivedStyle = True
        MetroSetComboBox_Train_LANG.ItemHeight = 16
        MetroSetComboBox_Train_LANG.Items.AddRange(New Object() {"English License", "Russian License"})
        MetroSetComboBox_Train_LANG.Location = New Point(162, 523)
        MetroSetComboBox_Train_LANG.Name = "MetroSetComboBox_Train_LANG"
        MetroSetComboBox_Train_LANG.SelectedItemBackColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetComboBox_Train_LANG.SelectedItemForeColor = Color.White
        MetroSetComboBox_Train_LANG.Size = New Size(153, 22)
        MetroSetComboBox_Train_LANG.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_Train_LANG.StyleManager = StyleManager1
        MetroSetComboBox_Train_LANG.TabIndex = 4516
        MetroSetComboBox_Train_LANG.ThemeAuthor = "Narwin"
        MetroSetComboBox_Train_LANG.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_Train_LANG, "Set Training License")
        '
        'MetroSetComboBox_NEWINSTBRANCH
        '
        MetroSetComboBox_NEWINSTBRANCH.AllowDrop = True
        MetroSetComboBox_NEWINSTBRANCH.ArrowColor = Color.FromArgb(CByte(150), CByte(150), CByte(150))
        MetroSetComboBox_NEWINSTBRANCH.BackColor = Color.Transparent
        MetroSetComboBox_NEWINSTBRANCH.BackgroundColor = Color.FromArgb(CByte(238), CByte(238), CByte(238))
        MetroSetComboBox_NEWINSTBRANCH.BorderColor = Color.FromArgb(CByte(150), CByte(150), CByte(150))
        MetroSetComboBox_NEWINSTBRANCH.CausesValidation = False
        MetroSetComboBox_NEWINSTBRANCH.Cursor = Cursors.Hand
        MetroSetComboBox_NEWINSTBRANCH.DisabledBackColor = Color.FromArgb(CByte(204), CByte(204), CByte(204))
        MetroSetComboBox_NEWINSTBRANCH.DisabledBorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetComboBox_NEWINSTBRANCH.DisabledForeColor = Color.FromArgb(CByte(136), CByte(136), CByte(136))
        MetroSetComboBox_NEWINSTBRANCH.DrawMode = DrawMode.OwnerDrawFixed
        MetroSetComboBox_NEWINSTBRANCH.DropDownStyle = ComboBoxStyle.DropDownList
        MetroSetComboBox_NEWINSTBRANCH.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MetroSetComboBox_NEWINSTBRANCH.FormattingEnabled = True
        MetroSetComboBox_NEWINSTBRANCH.IsDerivedStyle = True
        MetroSetComboBox_NEWINSTBRANCH.ItemHeight = 16
        MetroSetComboBox_NEWINSTBRANCH.Items.AddRange(New Object() {"Release Branch", "Open Beta Branch", "Open Alpha Branch", "Release Dedicated Server Branch", "Open Beta Dedicated Server Branch", "Custom Branch"})
        MetroSetComboBox_NEWINSTBRANCH.Location = New Point(444, 407)
        MetroSetComboBox_NEWINSTBRANCH.Name = "MetroSetComboBox_NEWINSTBRANCH"
        MetroSetComboBox_NEWINSTBRANCH.SelectedItemBackColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetComboBox_NEWINSTBRANCH.SelectedItemForeColor = Color.White
        MetroSetComboBox_NEWINSTBRANCH.Size = New Size(229, 22)
        MetroSetComboBox_NEWINSTBRANCH.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_NEWINSTBRANCH.StyleManager = StyleManager1
        MetroSetComboBox_NEWINSTBRANCH.TabIndex = 4516
        MetroSetComboBox_NEWINSTBRANCH.ThemeAuthor = "Narwin"
        MetroSetComboBox_NEWINSTBRANCH.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_NEWINSTBRANCH, "Select A Branch")
        '
        'MetroSetLabel_ADV_UPD_MAN_03
        '
        MetroSetLabel_ADV_UPD_MAN_03.Font = New Font("Segoe UI", 10.0!)
        MetroSetLabel_ADV_UPD_MAN_03.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_MAN_03.Location = New Point(444, 387)
        MetroSetLabel_ADV_UPD_MAN_03.Name = "MetroSetLabel_ADV_UPD_MAN_03"
        MetroSetLabel_ADV_UPD_MAN_03.Size = New Size(273, 16)
        MetroSetLabel_ADV_UPD_MAN_03.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_MAN_03.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_MAN_03.TabIndex = 1199
        MetroSetLabel_ADV_UPD_MAN_03.Text = "Select Branch for New Install"
        MetroSetLabel_ADV_UPD_MAN_03.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_ADV_UPD_MAN_03.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_MAN_03.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_MAN_INIT
        '
        MetroSetLabel_ADV_UPD_MAN_INIT.Font = New Font("Segoe UI", 10.0!, FontStyle.Underline)
        MetroSetLabel_ADV_UPD_MAN_INIT.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_MAN_INIT.Location = New Point(426, 365)
        MetroSetLabel_ADV_UPD_MAN_INIT.Name = "MetroSetLabel_ADV_UPD_MAN_INIT"
        MetroSetLabel_ADV_UPD_MAN_INIT.Size = New Size(329, 19)
        MetroSetLabel_ADV_UPD_MAN_INIT.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_MAN_INIT.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_MAN_INIT.TabIndex = 1192
        MetroSetLabel_ADV_UPD_MAN_INIT.Text = "Manually Initialize and Install w/ DCS_Updater:"
        MetroSetLabel_ADV_UPD_MAN_INIT.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_ADV_UPD_MAN_INIT.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_MAN_INIT.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_TRAIN_LICENSE
        '
        MetroSetLabel_ADV_UPD_TRAIN_LICENSE.Font = New Font("Segoe UI", 10.0!)
        MetroSetLabel_ADV_UPD_TRAIN_LICENSE.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_TRAIN_LICENSE.Location = New Point(36, 524)
        MetroSetLabel_ADV_UPD_TRAIN_LICENSE.Name = "MetroSetLabel_ADV_UPD_TRAIN_LICENSE"
        MetroSetLabel_ADV_UPD_TRAIN_LICENSE.Size = New Size(149, 20)
        MetroSetLabel_ADV_UPD_TRAIN_LICENSE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_TRAIN_LICENSE.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_TRAIN_LICENSE.TabIndex = 1190
        MetroSetLabel_ADV_UPD_TRAIN_LICENSE.Text = "Training Language"
        MetroSetLabel_ADV_UPD_TRAIN_LICENSE.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_ADV_UPD_TRAIN_LICENSE.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_TRAIN_LICENSE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_KA50_LICENSE
        '
        MetroSetLabel_ADV_UPD_KA50_LICENSE.Font = New Font("Segoe UI", 10.0!)
        MetroSetLabel_ADV_UPD_KA50_LICENSE.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_KA50_LICENSE.Location = New Point(36, 497)
        MetroSetLabel_ADV_UPD_KA50_LICENSE.Name = "MetroSetLabel_ADV_UPD_KA50_LICENSE"
        MetroSetLabel_ADV_UPD_KA50_LICENSE.Size = New Size(177, 20)
        MetroSetLabel_ADV_UPD_KA50_LICENSE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_KA50_LICENSE.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_KA50_LICENSE.TabIndex = 1189
        MetroSetLabel_ADV_UPD_KA50_LICENSE.Text = "Ka-50 License"
        MetroSetLabel_ADV_UPD_KA50_LICENSE.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_ADV_UPD_KA50_LICENSE.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_KA50_LICENSE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_A10C_LICENSE
        '
        MetroSetLabel_ADV_UPD_A10C_LICENSE.Font = New Font("Segoe UI", 10.0!)
        MetroSetLabel_ADV_UPD_A10C_LICENSE.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_A10C_LICENSE.Location = New Point(36, 470)
        MetroSetLabel_ADV_UPD_A10C_LICENSE.Name = "MetroSetLabel_ADV_UPD_A10C_LICENSE"
        MetroSetLabel_ADV_UPD_A10C_LICENSE.Size = New Size(177, 20)
        MetroSetLabel_ADV_UPD_A10C_LICENSE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_A10C_LICENSE.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_A10C_LICENSE.TabIndex = 1188
        MetroSetLabel_ADV_UPD_A10C_LICENSE.Text = "A-10C License"
        MetroSetLabel_ADV_UPD_A10C_LICENSE.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_ADV_UPD_A10C_LICENSE.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_A10C_LICENSE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_LICENSES
        '
        MetroSetLabel_ADV_UPD_LICENSES.Font = New Font("Segoe UI", 10.0!, FontStyle.Underline)
        MetroSetLabel_ADV_UPD_LICENSES.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_LICENSES.Location = New Point(18, 448)
        MetroSetLabel_ADV_UPD_LICENSES.Name = "MetroSetLabel_ADV_UPD_LICENSES"
        MetroSetLabel_ADV_UPD_LICENSES.Size = New Size(329, 19)
        MetroSetLabel_ADV_UPD_LICENSES.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_LICENSES.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_LICENSES.TabIndex = 1183
        MetroSetLabel_ADV_UPD_LICENSES.Text = "Language / License Configuration"
        MetroSetLabel_ADV_UPD_LICENSES.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_ADV_UPD_LICENSES.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_LICENSES.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_OPTIONS
        '
        MetroSetLabel_ADV_UPD_OPTIONS.Font = New Font("Segoe UI", 9.75!, FontStyle.Underline)
        MetroSetLabel_ADV_UPD_OPTIONS.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_OPTIONS.Location = New Point(957, 410)
        MetroSetLabel_ADV_UPD_OPTIONS.Name = "MetroSetLabel_ADV_UPD_OPTIONS"
        MetroSetLabel_ADV_UPD_OPTIONS.Size = New Size(183, 19)
        MetroSetLabel_ADV_UPD_OPTIONS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_OPTIONS.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_OPTIONS.TabIndex = 1181
        MetroSetLabel_ADV_UPD_OPTIONS.Text = "Embedded Updater Options"
        MetroSetLabel_ADV_UPD_OPTIONS.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_OPTIONS.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_LOCALIZATIONS
        '
        MetroSetComboBox_LOCALIZATIONS.AllowDrop = True
        MetroSetComboBox_LOCALIZATIONS.ArrowColor = Color.FromArgb(CByte(150), CByte(150), CByte(150))
        MetroSetComboBox_LOCALIZATIONS.BackColor = Color.Transparent
        MetroSetComboBox_LOCALIZATIONS.BackgroundColor = Color.FromArgb(CByte(238), CByte(238), CByte(238))
        MetroSetComboBox_LOCALIZATIONS.BorderColor = Color.FromArgb(CByte(150), CByte(150), CByte(150))
        MetroSetComboBox_LOCALIZATIONS.CausesValidation = False
        MetroSetComboBox_LOCALIZATIONS.Cursor = Cursors.Hand
        MetroSetComboBox_LOCALIZATIONS.DisabledBackColor = Color.FromArgb(CByte(204), CByte(204), CByte(204))
        MetroSetComboBox_LOCALIZATIONS.DisabledBorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetComboBox_LOCALIZATIONS.DisabledForeColor = Color.FromArgb(CByte(136), CByte(136), CByte(136))
        MetroSetComboBox_LOCALIZATIONS.DrawMode = DrawMode.OwnerDrawFixed
        MetroSetComboBox_LOCALIZATIONS.DropDownStyle = ComboBoxStyle.DropDownList
        MetroSetComboBox_LOCALIZATIONS.Font = New Font("Segoe UI", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MetroSetComboBox_LOCALIZATIONS.FormattingEnabled = True
        MetroSetComboBox_LOCALIZATIONS.IsDerivedStyle = True
        MetroSetComboBox_LOCALIZATIONS.ItemHeight = 16
        MetroSetComboBox_LOCALIZATIONS.Items.AddRange(New Object() {"EN - English", "RU - Russian", "CN - Chinese", "CS - Czech", "DE - German", "ES - Spanish", "FR - French", "JP - Japanese", "KO - Korean", "PL - Polish"})
        MetroSetComboBox_LOCALIZATIONS.Location = New Point(32, 626)
        MetroSetComboBox_LOCALIZATIONS.Name = "MetroSetComboBox_LOCALIZATIONS"
        MetroSetComboBox_LOCALIZATIONS.SelectedItemBackColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetComboBox_LOCALIZATIONS.SelectedItemForeColor = Color.White
        MetroSetComboBox_LOCALIZATIONS.Size = New Size(153, 22)
        MetroSetComboBox_LOCALIZATIONS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_LOCALIZATIONS.StyleManager = StyleManager1
        MetroSetComboBox_LOCALIZATIONS.TabIndex = 4507
        MetroSetComboBox_LOCALIZATIONS.ThemeAuthor = "Narwin"
        MetroSetComboBox_LOCALIZATIONS.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_LOCALIZATIONS, "Select A Localization")
        '
        'MetroSetLabel_CHANGETO_LOCALE_NAME
        '
        MetroSetLabel_CHANGETO_LOCALE_NAME.Font = New Font("Segoe UI", 10.0!, FontStyle.Underline)
        MetroSetLabel_CHANGETO_LOCALE_NAME.IsDerivedStyle = True
        MetroSetLabel_CHANGETO_LOCALE_NAME.Location = New Point(197, 603)
        MetroSetLabel_CHANGETO_LOCALE_NAME.Name = "MetroSetLabel_CHANGETO_LOCALE_NAME"
        MetroSetLabel_CHANGETO_LOCALE_NAME.Size = New Size(185, 19)
        MetroSetLabel_CHANGETO_LOCALE_NAME.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_CHANGETO_LOCALE_NAME.StyleManager = StyleManager1
        MetroSetLabel_CHANGETO_LOCALE_NAME.TabIndex = 1174
        MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "CURRENT LOCALIZATION"
        MetroSetLabel_CHANGETO_LOCALE_NAME.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_CHANGETO_LOCALE_NAME.ThemeAuthor = "Narwin"
        MetroSetLabel_CHANGETO_LOCALE_NAME.ThemeName = "MetroLight"
        '
        'MetroSetLabel_LOCALIZATION_NAME
        '
        MetroSetLabel_LOCALIZATION_NAME.Font = New Font("Segoe UI", 10.0!, FontStyle.Underline)
        MetroSetLabel_LOCALIZATION_NAME.IsDerivedStyle = True
        MetroSetLabel_LOCALIZATION_NAME.Location = New Point(197, 581)
        MetroSetLabel_LOCALIZATION_NAME.Name = "MetroSetLabel_LOCALIZATION_NAME"
        MetroSetLabel_LOCALIZATION_NAME.Size = New Size(185, 19)
        MetroSetLabel_LOCALIZATION_NAME.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_LOCALIZATION_NAME.StyleManager = StyleManager1
        MetroSetLabel_LOCALIZATION_NAME.TabIndex = 1173
        MetroSetLabel_LOCALIZATION_NAME.Text = "CURRENT LOCALIZATION"
        MetroSetLabel_LOCALIZATION_NAME.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_LOCALIZATION_NAME.ThemeAuthor = "Narwin"
        MetroSetLabel_LOCALIZATION_NAME.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CHANGETO_LOCALE
        '
        MetroSetLabel_CHANGETO_LOCALE.Font = New Font("Segoe UI Black", 10.0!, FontStyle.Bold)
        MetroSetLabel_CHANGETO_LOCALE.IsDerivedStyle = True
        MetroSetLabel_CHANGETO_LOCALE.Location = New Point(151, 603)
        MetroSetLabel_CHANGETO_LOCALE.Name = "MetroSetLabel_CHANGETO_LOCALE"
        MetroSetLabel_CHANGETO_LOCALE.Size = New Size(41, 19)
        MetroSetLabel_CHANGETO_LOCALE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_CHANGETO_LOCALE.StyleManager = StyleManager1
        MetroSetLabel_CHANGETO_LOCALE.TabIndex = 1172
        MetroSetLabel_CHANGETO_LOCALE.Text = "VAL"
        MetroSetLabel_CHANGETO_LOCALE.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_CHANGETO_LOCALE.ThemeAuthor = "Narwin"
        MetroSetLabel_CHANGETO_LOCALE.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetLabel_CHANGETO_LOCALE, "Chosen Localization")
        '
        'MetroSetLabel_LOCALIZATION_VAL
        '
        MetroSetLabel_LOCALIZATION_VAL.Font = New Font("Segoe UI Black", 10.0!, FontStyle.Bold)
        MetroSetLabel_LOCALIZATION_VAL.IsDerivedStyle = True
        MetroSetLabel_LOCALIZATION_VAL.Location = New Point(151, 581)
        MetroSetLabel_LOCALIZATION_VAL.Name = "MetroSetLabel_LOCALIZATION_VAL"
        MetroSetLabel_LOCALIZATION_VAL.Size = New Size(41, 19)
        MetroSetLabel_LOCALIZATION_VAL.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_LOCALIZATION_VAL.StyleManager = StyleManager1
        MetroSetLabel_LOCALIZATION_VAL.TabIndex = 1171
        MetroSetLabel_LOCALIZATION_VAL.Text = "VAL"
        MetroSetLabel_LOCALIZATION_VAL.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_LOCALIZATION_VAL.ThemeAuthor = "Narwin"
        MetroSetLabel_LOCALIZATION_VAL.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetLabel_LOCALIZATION_VAL, "Current Localization")
        '
        'MetroSetLabel_CHANGETO
        '
        MetroSetLabel_CHANGETO.Font = New Font("Segoe UI", 10.0!, FontStyle.Underline)
        MetroSetLabel_CHANGETO.IsDerivedStyle = True
        MetroSetLabel_CHANGETO.Location = New Point(57, 603)
        MetroSetLabel_CHANGETO.Name = "MetroSetLabel_CHANGETO"
        MetroSetLabel_CHANGETO.Size = New Size(90, 19)
        MetroSetLabel_CHANGETO.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_CHANGETO.StyleManager = StyleManager1
        MetroSetLabel_CHANGETO.TabIndex = 1170
        MetroSetLabel_CHANGETO.Text = "CHANGE TO:"
        MetroSetLabel_CHANGETO.TextAlign = ContentAlignment.MiddleRight
        MetroSetLabel_CHANGETO.ThemeAuthor = "Narwin"
        MetroSetLabel_CHANGETO.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CURRENT_BUILD_LOC
        '
        MetroSetLabel_CURRENT_BUILD_LOC.Font = New Font("Segoe UI", 10.0!, FontStyle.Underline)
        MetroSetLabel_CURRENT_BUILD_LOC.IsDerivedStyle = True
        MetroSetLabel_CURRENT_BUILD_LOC.Location = New Point(19, 581)
        MetroSetLabel_CURRENT_BUILD_LOC.Name = "MetroSetLabel_CURRENT_BUILD_LOC"
        MetroSetLabel_CURRENT_BUILD_LOC.Size = New Size(128, 19)
        MetroSetLabel_CURRENT_BUILD_LOC.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_CURRENT_BUILD_LOC.StyleManager = StyleManager1
        MetroSetLabel_CURRENT_BUILD_LOC.TabIndex = 1169
        MetroSetLabel_CURRENT_BUILD_LOC.Text = "CURRENT BUILD:"
        MetroSetLabel_CURRENT_BUILD_LOC.TextAlign = ContentAlignment.MiddleRight
        MetroSetLabel_CURRENT_BUILD_LOC.ThemeAuthor = "Narwin"
        MetroSetLabel_CURRENT_BUILD_LOC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_LOCALE
        '
        MetroSetLabel_ADV_UPD_LOCALE.Font = New Font("Segoe UI", 10.0!, FontStyle.Underline)
        MetroSetLabel_ADV_UPD_LOCALE.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_LOCALE.Location = New Point(18, 559)
        MetroSetLabel_ADV_UPD_LOCALE.Name = "MetroSetLabel_ADV_UPD_LOCALE"
        MetroSetLabel_ADV_UPD_LOCALE.Size = New Size(329, 19)
        MetroSetLabel_ADV_UPD_LOCALE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_LOCALE.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_LOCALE.TabIndex = 1168
        MetroSetLabel_ADV_UPD_LOCALE.Text = "Change Between Available Localizations"
        MetroSetLabel_ADV_UPD_LOCALE.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_LOCALE.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_LOCALSOURCE
        '
        MetroSetSwitch_LOCALSOURCE.BackColor = Color.Transparent
        MetroSetSwitch_LOCALSOURCE.BackgroundColor = Color.Empty
        MetroSetSwitch_LOCALSOURCE.BorderColor = Color.FromArgb(CByte(165), CByte(159), CByte(147))
        MetroSetSwitch_LOCALSOURCE.CheckColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetSwitch_LOCALSOURCE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetSwitch_LOCALSOURCE.Cursor = Cursors.Hand
        MetroSetSwitch_LOCALSOURCE.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetSwitch_LOCALSOURCE.DisabledCheckColor = Color.FromArgb(CByte(100), CByte(65), CByte(177), CByte(225))
        MetroSetSwitch_LOCALSOURCE.DisabledUnCheckColor = Color.FromArgb(CByte(200), CByte(205), CByte(205), CByte(205))
        MetroSetSwitch_LOCALSOURCE.IsDerivedStyle = True
        MetroSetSwitch_LOCALSOURCE.Location = New Point(811, 154)
        MetroSetSwitch_LOCALSOURCE.Name = "MetroSetSwitch_LOCALSOURCE"
        MetroSetSwitch_LOCALSOURCE.Size = New Size(58, 22)
        MetroSetSwitch_LOCALSOURCE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetSwitch_LOCALSOURCE.StyleManager = StyleManager1
        MetroSetSwitch_LOCALSOURCE.Switched = False
        MetroSetSwitch_LOCALSOURCE.SymbolColor = Color.FromArgb(CByte(92), CByte(92), CByte(92))
        MetroSetSwitch_LOCALSOURCE.TabIndex = 4512
        MetroSetSwitch_LOCALSOURCE.ThemeAuthor = "Narwin"
        MetroSetSwitch_LOCALSOURCE.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetSwitch_LOCALSOURCE, "Enables UPDATER to Scan Local Builds for Files before Downloading")
        MetroSetSwitch_LOCALSOURCE.UnCheckColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        '
        'MetroSetSwitch_UPDATER_LAUNCH
        '
        MetroSetSwitch_UPDATER_LAUNCH.BackColor = Color.Transparent
        MetroSetSwitch_UPDATER_LAUNCH.BackgroundColor = Color.Empty
        MetroSetSwitch_UPDATER_LAUNCH.BorderColor = Color.FromArgb(CByte(165), CByte(159), CByte(147))
        MetroSetSwitch_UPDATER_LAUNCH.CheckColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetSwitch_UPDATER_LAUNCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetSwitch_UPDATER_LAUNCH.Cursor = Cursors.Hand
        MetroSetSwitch_UPDATER_LAUNCH.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetSwitch_UPDATER_LAUNCH.DisabledCheckColor = Color.FromArgb(CByte(100), CByte(65), CByte(177), CByte(225))
        MetroSetSwitch_UPDATER_LAUNCH.DisabledUnCheckColor = Color.FromArgb(CByte(200), CByte(205), CByte(205), CByte(205))
        MetroSetSwitch_UPDATER_LAUNCH.IsDerivedStyle = True
        MetroSetSwitch_UPDATER_LAUNCH.Location = New Point(811, 127)
        MetroSetSwitch_UPDATER_LAUNCH.Name = "MetroSetSwitch_UPDATER_LAUNCH"
        MetroSetSwitch_UPDATER_LAUNCH.Size = New Size(58, 22)
        MetroSetSwitch_UPDATER_LAUNCH.Style = MetroSet_UI.Enums.Style.Light
        MetroSetSwitch_UPDATER_LAUNCH.StyleManager = StyleManager1
        MetroSetSwitch_UPDATER_LAUNCH.Switched = False
        MetroSetSwitch_UPDATER_LAUNCH.SymbolColor = Color.FromArgb(CByte(92), CByte(92), CByte(92))
        MetroSetSwitch_UPDATER_LAUNCH.TabIndex = 4511
        MetroSetSwitch_UPDATER_LAUNCH.ThemeAuthor = "Narwin"
        MetroSetSwitch_UPDATER_LAUNCH.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetSwitch_UPDATER_LAUNCH, "Launches Sim After Update is complete" & vbCrLf & "*Note: The default launch after sim " &
        "behavior is controlled by ED's Updater and not the app, " & vbCrLf & "DCS will not launch us" &
        "ing presets or options set in this app.")
        MetroSetSwitch_UPDATER_LAUNCH.UnCheckColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        '
        'MetroSetSwitch_UPDATER_SILENT
        '
        MetroSetSwitch_UPDATER_SILENT.BackColor = Color.Transparent
        MetroSetSwitch_UPDATER_SILENT.BackgroundColor = Color.Empty
        MetroSetSwitch_UPDATER_SILENT.BorderColor = Color.FromArgb(CByte(165), CByte(159), CByte(147))
        MetroSetSwitch_UPDATER_SILENT.CheckColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetSwitch_UPDATER_SILENT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetSwitch_UPDATER_SILENT.Cursor = Cursors.Hand
        MetroSetSwitch_UPDATER_SILENT.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetSwitch_UPDATER_SILENT.DisabledCheckColor = Color.FromArgb(CByte(100), CByte(65), CByte(177), CByte(225))
        MetroSetSwitch_UPDATER_SILENT.DisabledUnCheckColor = Color.FromArgb(CByte(200), CByte(205), CByte(205), CByte(205))
        MetroSetSwitch_UPDATER_SILENT.IsDerivedStyle = True
        MetroSetSwitch_UPDATER_SILENT.Location = New Point(811, 46)
        MetroSetSwitch_UPDATER_SILENT.Name = "MetroSetSwitch_UPDATER_SILENT"
        MetroSetSwitch_UPDATER_SILENT.Size = New Size(58, 22)
        MetroSetSwitch_UPDATER_SILENT.Style = MetroSet_UI.Enums.Style.Light
        MetroSetSwitch_UPDATER_SILENT.StyleManager = StyleManager1
        MetroSetSwitch_UPDATER_SILENT.Switched = False
        MetroSetSwitch_UPDATER_SILENT.SymbolColor = Color.FromArgb(CByte(92), CByte(92), CByte(92))
        MetroSetSwitch_UPDATER_SILENT.TabIndex = 4510
        MetroSetSwitch_UPDATER_SILENT.ThemeAuthor = "Narwin"
        MetroSetSwitch_UPDATER_SILENT.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetSwitch_UPDATER_SILENT, "Launches Updater in Silent Mode (No Prompts)" & vbCrLf & "*Note: This does not bypass Win" &
        "dows U.A.C. Prompts.")
        MetroSetSwitch_UPDATER_SILENT.UnCheckColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        '
        'MetroSetLabel_ADV_UPD_USER_SPEC_NOTE
        '
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE.Font = New Font("Segoe UI", 10.0!)
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE.Location = New Point(29, 413)
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE.Name = "MetroSetLabel_ADV_UPD_USER_SPEC_NOTE"
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE.Size = New Size(286, 16)
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE.TabIndex = 1008
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE.Text = "Enter Custom Version#"
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_BRANCH
        '
        MetroSetComboBox_BRANCH.AllowDrop = True
        MetroSetComboBox_BRANCH.ArrowColor = Color.FromArgb(CByte(150), CByte(150), CByte(150))
        MetroSetComboBox_BRANCH.BackColor = Color.Transparent
        MetroSetComboBox_BRANCH.BackgroundColor = Color.FromArgb(CByte(238), CByte(238), CByte(238))
        MetroSetComboBox_BRANCH.BorderColor = Color.FromArgb(CByte(150), CByte(150), CByte(150))
        MetroSetComboBox_BRANCH.CausesValidation = False
        MetroSetComboBox_BRANCH.Cursor = Cursors.Hand
        MetroSetComboBox_BRANCH.DisabledBackColor = Color.FromArgb(CByte(204), CByte(204), CByte(204))
        MetroSetComboBox_BRANCH.DisabledBorderColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetComboBox_BRANCH.DisabledForeColor = Color.FromArgb(CByte(136), CByte(136), CByte(136))
        MetroSetComboBox_BRANCH.DrawMode = DrawMode.OwnerDrawFixed
        MetroSetComboBox_BRANCH.DropDownStyle = ComboBoxStyle.DropDownList
        MetroSetComboBox_BRANCH.Font = New Font("Segoe UI", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MetroSetComboBox_BRANCH.FormattingEnabled = True
        MetroSetComboBox_BRANCH.IsDerivedStyle = True
        MetroSetComboBox_BRANCH.ItemHeight = 16
        MetroSetComboBox_BRANCH.Items.AddRange(New Object() {"Release Branch", "Open Beta Branch", "Open Alpha Branch", "Release Dedicated Server Branch", "Open Beta Dedicated Server Branch", "Custom Branch"})
        MetroSetComboBox_BRANCH.Location = New Point(32, 352)
        MetroSetComboBox_BRANCH.Name = "MetroSetComboBox_BRANCH"
        MetroSetComboBox_BRANCH.SelectedItemBackColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetComboBox_BRANCH.SelectedItemForeColor = Color.White
        MetroSetComboBox_BRANCH.Size = New Size(249, 22)
        MetroSetComboBox_BRANCH.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_BRANCH.StyleManager = StyleManager1
        MetroSetComboBox_BRANCH.TabIndex = 4504
        MetroSetComboBox_BRANCH.ThemeAuthor = "Narwin"
        MetroSetComboBox_BRANCH.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_BRANCH, "Select a Branch")
        '
        'MetroSetLabel_ADV_UPD_USER_SPEC
        '
        MetroSetLabel_ADV_UPD_USER_SPEC.Font = New Font("Segoe UI", 10.0!, FontStyle.Underline)
        MetroSetLabel_ADV_UPD_USER_SPEC.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_USER_SPEC.Location = New Point(18, 235)
        MetroSetLabel_ADV_UPD_USER_SPEC.Name = "MetroSetLabel_ADV_UPD_USER_SPEC"
        MetroSetLabel_ADV_UPD_USER_SPEC.Size = New Size(329, 19)
        MetroSetLabel_ADV_UPD_USER_SPEC.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_USER_SPEC.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_USER_SPEC.TabIndex = 1003
        MetroSetLabel_ADV_UPD_USER_SPEC.Text = "Update to a User Specified Branch / Version"
        MetroSetLabel_ADV_UPD_USER_SPEC.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_USER_SPEC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_BRANCHES
        '
        MetroSetLabel_ADV_UPD_BRANCHES.Font = New Font("Segoe UI", 10.0!, FontStyle.Underline)
        MetroSetLabel_ADV_UPD_BRANCHES.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_BRANCHES.Location = New Point(18, 25)
        MetroSetLabel_ADV_UPD_BRANCHES.Name = "MetroSetLabel_ADV_UPD_BRANCHES"
        MetroSetLabel_ADV_UPD_BRANCHES.Size = New Size(329, 18)
        MetroSetLabel_ADV_UPD_BRANCHES.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_BRANCHES.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_BRANCHES.TabIndex = 999
        MetroSetLabel_ADV_UPD_BRANCHES.Text = "Update to / Change Between Available Branches"
        MetroSetLabel_ADV_UPD_BRANCHES.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_BRANCHES.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_SILENTMODE
        '
        MetroSetLabel_ADV_UPD_SILENTMODE.Font = New Font("Segoe UI", 10.0!)
        MetroSetLabel_ADV_UPD_SILENTMODE.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_SILENTMODE.Location = New Point(444, 48)
        MetroSetLabel_ADV_UPD_SILENTMODE.Name = "MetroSetLabel_ADV_UPD_SILENTMODE"
        MetroSetLabel_ADV_UPD_SILENTMODE.Size = New Size(329, 19)
        MetroSetLabel_ADV_UPD_SILENTMODE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_SILENTMODE.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_SILENTMODE.TabIndex = 1013
        MetroSetLabel_ADV_UPD_SILENTMODE.Text = "DCS Updater In Silent Mode (No Prompts)"
        MetroSetLabel_ADV_UPD_SILENTMODE.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_ADV_UPD_SILENTMODE.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_SILENTMODE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_EXTRA_SETTINGS
        '
        MetroSetLabel_ADV_UPD_EXTRA_SETTINGS.Font = New Font("Segoe UI", 10.0!, FontStyle.Underline)
        MetroSetLabel_ADV_UPD_EXTRA_SETTINGS.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_EXTRA_SETTINGS.Location = New Point(426, 25)
        MetroSetLabel_ADV_UPD_EXTRA_SETTINGS.Name = "MetroSetLabel_ADV_UPD_EXTRA_SETTINGS"
        MetroSetLabel_ADV_UPD_EXTRA_SETTINGS.Size = New Size(329, 19)
        MetroSetLabel_ADV_UPD_EXTRA_SETTINGS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_EXTRA_SETTINGS.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_EXTRA_SETTINGS.TabIndex = 1209
        MetroSetLabel_ADV_UPD_EXTRA_SETTINGS.Text = "Updater Extra Settings"
        MetroSetLabel_ADV_UPD_EXTRA_SETTINGS.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_EXTRA_SETTINGS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE
        '
        MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE.Font = New Font("Segoe UI", 10.0!)
        MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE.Location = New Point(444, 129)
        MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE.Name = "MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE"
        MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE.Size = New Size(323, 19)
        MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE.TabIndex = 1015
        MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE.Text = "Launch Sim After Update"
        MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE
        '
        MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE.Font = New Font("Segoe UI", 10.0!)
        MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE.Location = New Point(444, 156)
        MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE.Name = "MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE"
        MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE.Size = New Size(329, 19)
        MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE.TabIndex = 1160
        MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE.Text = "Use Selected Build As Local Source"
        MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ADV_UPD_USER_SPEC_DESC
        '
        MetroSetLabel_ADV_UPD_USER_SPEC_DESC.Font = New Font("Segoe UI", 10.0!)
        MetroSetLabel_ADV_UPD_USER_SPEC_DESC.IsDerivedStyle = True
        MetroSetLabel_ADV_UPD_USER_SPEC_DESC.Location = New Point(29, 253)
        MetroSetLabel_ADV_UPD_USER_SPEC_DESC.Name = "MetroSetLabel_ADV_UPD_USER_SPEC_DESC"
        MetroSetLabel_ADV_UPD_USER_SPEC_DESC.Size = New Size(375, 40)
        MetroSetLabel_ADV_UPD_USER_SPEC_DESC.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_ADV_UPD_USER_SPEC_DESC.StyleManager = StyleManager1
        MetroSetLabel_ADV_UPD_USER_SPEC_DESC.TabIndex = 1005
        MetroSetLabel_ADV_UPD_USER_SPEC_DESC.Text = "Choose a Branch, Enter Version Number and Click Update" & vbCrLf & "Note: Not all ve" &
    "rsions are retained on the update Server" & vbCrLf
        MetroSetLabel_ADV_UPD_USER_SPEC_DESC.ThemeAuthor = "Narwin"
        MetroSetLabel_ADV_UPD_USER_SPEC_DESC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_MANUAL_INITIALIZE
        '
        MetroSetLabel_MANUAL_INITIALIZE.Font = New Font("Segoe UI", 10.0!)
        MetroSetLabel_MANUAL_INITIALIZE.IsDerivedStyle = True
        MetroSetLabel_MANUAL_INITIALIZE.Location = New Point(444, 462)
        MetroSetLabel_MANUAL_INITIALIZE.Name = "MetroSetLabel_MANUAL_INITIALIZE"
        MetroSetLabel_MANUAL_INITIALIZE.Size = New Size(277, 117)
        MetroSetLabel_MANUAL_INITIALIZE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_MANUAL_INITIALIZE.StyleManager = StyleManager1
        MetroSetLabel_MANUAL_INITIALIZE.TabIndex = 1242
        MetroSetLabel_MANUAL_INITIALIZE.Text = "Updater Path: Not Set" & vbCrLf & "New Install Path: Not Set" & vbCrLf & "New Install Branch: Not Set" & vbCrLf & "Initialization Stage " &
    "1: Pending" & vbCrLf & "Initialization Stage 2: Pending" & vbCrLf & "Initialization Stage 3: Pending"
        MetroSetLabel_MANUAL_INITIALIZE.ThemeAuthor = "Narwin"
        MetroSetLabel_MANUAL_INITIALIZE.ThemeName = "MetroLight"
        '
        'Button_MANUALLY_INIT_MERGED
        '
        Button_MANUALLY_INIT_MERGED.BackgroundImageLayout = ImageLayout.Stretch
        Button_MANUALLY_INIT_MERGED.Cursor = Cursors.Hand
        Button_MANUALLY_INIT_MERGED.Enabled = False
        Button_MANUALLY_INIT_MERGED.FlatStyle = FlatStyle.Flat
        Button_MANUALLY_INIT_MERGED.Font = New Font("Segoe UI", 10.0!)
        Button_MANUALLY_INIT_MERGED.ForeColor = Color.Black
        Button_MANUALLY_INIT_MERGED.ImageAlign = ContentAlignment.MiddleRight
        Button_MANUALLY_INIT_MERGED.Location = New Point(444, 434)
        Button_MANUALLY_INIT_MERGED.Name = "Button_MANUALLY_INIT_MERGED"
        Button_MANUALLY_INIT_MERGED.Size = New Size(229, 24)
        Button_MANUALLY_INIT_MERGED.TabIndex = 4518
        Button_MANUALLY_INIT_MERGED.Text = "Manually Initialize Sim"
        ToolTip1.SetToolTip(Button_MANUALLY_INIT_MERGED, "Initilize Sim Install")
        Button_MANUALLY_INIT_MERGED.UseCompatibleTextRendering = True
        Button_MANUALLY_INIT_MERGED.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B
        '
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B.Font = New Font("Segoe UI", 10.0!)
        MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B.IsDerivedStyle = True

    End Sub

End Class
