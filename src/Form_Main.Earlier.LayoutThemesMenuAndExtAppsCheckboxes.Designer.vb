Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTA BENE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart56()
        THEME_DARK_ToolStripMenuItem.ToolTipText = "Apply Theme: Dark"
        '
        'THEME_MSNEDTR_ToolStripMenuItem
        '
        THEME_MSNEDTR_ToolStripMenuItem.Image = My.Resources.Resources.ICON_REPAIR_MSN_EDTR
        THEME_MSNEDTR_ToolStripMenuItem.Name = "THEME_MSNEDTR_ToolStripMenuItem"
        THEME_MSNEDTR_ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        THEME_MSNEDTR_ToolStripMenuItem.Text = "Theme: Mission Editor"
        THEME_MSNEDTR_ToolStripMenuItem.ToolTipText = "Apply Theme: Mission Editor"
        '
        'THEME_SOFTBLUE_ToolStripMenuItem
        '
        THEME_SOFTBLUE_ToolStripMenuItem.Image = My.Resources.Resources.ICON_REPAIR_LIGHT
        THEME_SOFTBLUE_ToolStripMenuItem.Name = "THEME_SOFTBLUE_ToolStripMenuItem"
        THEME_SOFTBLUE_ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        THEME_SOFTBLUE_ToolStripMenuItem.Text = "Theme: Soft Blue"
        THEME_SOFTBLUE_ToolStripMenuItem.ToolTipText = "Apply Theme: Soft Blue"
        '
        'THEME_ARMY_ToolStripMenuItem
        '
        THEME_ARMY_ToolStripMenuItem.Image = My.Resources.Resources.ICON_REPAIR_ARMY
        THEME_ARMY_ToolStripMenuItem.Name = "THEME_ARMY_ToolStripMenuItem"
        THEME_ARMY_ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        THEME_ARMY_ToolStripMenuItem.Text = "Theme: Army Olive"
        THEME_ARMY_ToolStripMenuItem.ToolTipText = "Apply Theme: Army Olive"
        '
        'THEME_STEEL_ToolStripMenuItem
        '
        THEME_STEEL_ToolStripMenuItem.Image = My.Resources.Resources.ICON_REPAIR_LIGHT
        THEME_STEEL_ToolStripMenuItem.Name = "THEME_STEEL_ToolStripMenuItem"
        THEME_STEEL_ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        THEME_STEEL_ToolStripMenuItem.Text = "Theme: Steel"
        THEME_STEEL_ToolStripMenuItem.ToolTipText = "Apply Theme: Steel"
        '
        'THEME_TRON_ToolStripMenuItem
        '
        THEME_TRON_ToolStripMenuItem.Image = My.Resources.Resources.ICON_REPAIR_TRON
        THEME_TRON_ToolStripMenuItem.Name = "THEME_TRON_ToolStripMenuItem"
        THEME_TRON_ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        THEME_TRON_ToolStripMenuItem.Text = "Theme: Tron"
        THEME_TRON_ToolStripMenuItem.ToolTipText = "Apply Theme: Tron"
        '
        'THEME_USN_ToolStripMenuItem
        '
        THEME_USN_ToolStripMenuItem.Image = My.Resources.Resources.ICON_REPAIR_USN
        THEME_USN_ToolStripMenuItem.Name = "THEME_USN_ToolStripMenuItem"
        THEME_USN_ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        THEME_USN_ToolStripMenuItem.Text = "Theme: Blue Angels"
        THEME_USN_ToolStripMenuItem.ToolTipText = "Apply Theme: Blue Angels"
        '
        'THEME_USAF_ToolStripMenuItem
        '
        THEME_USAF_ToolStripMenuItem.Image = My.Resources.Resources.ICON_REPAIR_USAF
        THEME_USAF_ToolStripMenuItem.Name = "THEME_USAF_ToolStripMenuItem"
        THEME_USAF_ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        THEME_USAF_ToolStripMenuItem.Text = "Theme: Airforce Blue"
        THEME_USAF_ToolStripMenuItem.ToolTipText = "Apply Theme: Airforce Blue"
        '
        'THEME_MATRIX_ToolStripMenuItem
        '
        THEME_MATRIX_ToolStripMenuItem.Image = My.Resources.Resources.ICON_REPAIR_MATRIX
        THEME_MATRIX_ToolStripMenuItem.Name = "THEME_MATRIX_ToolStripMenuItem"
        THEME_MATRIX_ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        THEME_MATRIX_ToolStripMenuItem.Text = "Theme: The Matrix"
        THEME_MATRIX_ToolStripMenuItem.ToolTipText = "Apply Theme: The Matrix"
        '
        'THEME_USNF_ToolStripMenuItem
        '
        THEME_USNF_ToolStripMenuItem.Image = My.Resources.Resources.ICON_REPAIR_USAF
        THEME_USNF_ToolStripMenuItem.Name = "THEME_USNF_ToolStripMenuItem"
        THEME_USNF_ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        THEME_USNF_ToolStripMenuItem.Text = "Theme: Classic USNF"
        '
        'THEME_TEAMRED_ToolStripMenuItem
        '
        THEME_TEAMRED_ToolStripMenuItem.Image = My.Resources.Resources.ICON_REPAIR_USAF
        THEME_TEAMRED_ToolStripMenuItem.Name = "THEME_TEAMRED_ToolStripMenuItem"
        THEME_TEAMRED_ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        THEME_TEAMRED_ToolStripMenuItem.Text = "Theme: Team Red"
        '
        'TextBox_DEF
        '
        TextBox_DEF.Location = New System.Drawing.Point(1186, 542)
        TextBox_DEF.Multiline = True
        TextBox_DEF.Name = "TextBox_DEF"
        TextBox_DEF.Size = New System.Drawing.Size(20, 24)
        TextBox_DEF.TabIndex = 1353
        TextBox_DEF.Text = "<MetroSetTheme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Name>De" &
        "fault Theme</Name>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Author>TELDEVIK</Author>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <TabContro" &
        "l>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <ForeColor>#41b1e1</ForeColor>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </TabControl>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</MetroSetTheme>" &
        "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        TextBox_DEF.Visible = False
        '
        'TextBox_MATRIX
        '
        TextBox_MATRIX.Location = New System.Drawing.Point(1186, 602)
        TextBox_MATRIX.Multiline = True
        TextBox_MATRIX.Name = "TextBox_MATRIX"
        TextBox_MATRIX.Size = New System.Drawing.Size(20, 24)
        TextBox_MATRIX.TabIndex = 1347
        TextBox_MATRIX.Text = "<MetroSetTheme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Name>Ma" &
        "trix Theme</Name>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Author>TELDEVIK</Author>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <TabContro" &
        "l>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <ForeColor>#5cc65a</ForeColor>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </TabControl>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</MetroSetTheme>" &
        "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        TextBox_MATRIX.Visible = False
        '
        'TextBox_USAF
        '
        TextBox_USAF.Location = New System.Drawing.Point(1207, 572)
        TextBox_USAF.Multiline = True
        TextBox_USAF.Name = "TextBox_USAF"
        TextBox_USAF.Size = New System.Drawing.Size(20, 24)
        TextBox_USAF.TabIndex = 1346
        TextBox_USAF.Text = "<MetroSetTheme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Name>US" &
        "AF Theme</Name>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Author>TELDEVIK</Author>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <TabContro" &
        "l>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <ForeColor>#ffffff</ForeColor>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </TabControl>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</MetroSetTheme>" &
        "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        TextBox_USAF.Visible = False
        '
        'TextBox_ARMY
        '
        TextBox_ARMY.Location = New System.Drawing.Point(1186, 572)
        TextBox_ARMY.Multiline = True
        TextBox_ARMY.Name = "TextBox_ARMY"
        TextBox_ARMY.Size = New System.Drawing.Size(20, 24)
        TextBox_ARMY.TabIndex = 1345
        TextBox_ARMY.Text = "<MetroSetTheme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Name>Ar" &
        "my Olive Theme</Name>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Author>TELDEVIK</Author>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <TabCont" &
        "rol>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <ForeColor>#cfcecc</ForeColor>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </TabControl>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</MetroSetTheme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        TextBox_ARMY.Visible = False
        '
        'TextBox_USN
        '
        TextBox_USN.Location = New System.Drawing.Point(1207, 542)
        TextBox_USN.Multiline = True
        TextBox_USN.Name = "TextBox_USN"
        TextBox_USN.Size = New System.Drawing.Size(20, 24)
        TextBox_USN.TabIndex = 1344
        TextBox_USN.Text = "<MetroSetTheme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Name>US" &
        "N Theme</Name>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <Author>TELDEVIK</Author>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </Theme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  <TabContro" &
        "l>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <ForeColor>#fab116</ForeColor>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  </TabControl>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</MetroSetTheme>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        TextBox_USN.Visible = False
        '
        'CheckBox_OPENXR_TOOLKIT
        '
        CheckBox_OPENXR_TOOLKIT.BackColor = System.Drawing.Color.Transparent
        CheckBox_OPENXR_TOOLKIT.BackgroundColor = System.Drawing.Color.White
        CheckBox_OPENXR_TOOLKIT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_OPENXR_TOOLKIT.Checked = False
        CheckBox_OPENXR_TOOLKIT.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_OPENXR_TOOLKIT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_OPENXR_TOOLKIT.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_OPENXR_TOOLKIT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_OPENXR_TOOLKIT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_OPENXR_TOOLKIT.IsDerivedStyle = True
        CheckBox_OPENXR_TOOLKIT.Location = New System.Drawing.Point(590, 172)
        CheckBox_OPENXR_TOOLKIT.Name = "CheckBox_OPENXR_TOOLKIT"
        CheckBox_OPENXR_TOOLKIT.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_OPENXR_TOOLKIT.Size = New System.Drawing.Size(143, 16)
        CheckBox_OPENXR_TOOLKIT.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_OPENXR_TOOLKIT.StyleManager = StyleManager1
        CheckBox_OPENXR_TOOLKIT.TabIndex = 5037
        CheckBox_OPENXR_TOOLKIT.Text = "Open XR Toolkit"
        CheckBox_OPENXR_TOOLKIT.ThemeAuthor = "Narwin"
        CheckBox_OPENXR_TOOLKIT.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_THEME
        '
        MetroSetComboBox_THEME.AllowDrop = True
        MetroSetComboBox_THEME.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_THEME.BackColor = System.Drawing.Color.Transparent
        MetroSetComboBox_THEME.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        MetroSetComboBox_THEME.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_THEME.CausesValidation = False
        MetroSetComboBox_THEME.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetComboBox_THEME.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        MetroSetComboBox_THEME.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetComboBox_THEME.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        MetroSetComboBox_THEME.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        MetroSetComboBox_THEME.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        MetroSetComboBox_THEME.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MetroSetComboBox_THEME.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MetroSetComboBox_THEME.FormattingEnabled = True
        MetroSetComboBox_THEME.IsDerivedStyle = True
        MetroSetComboBox_THEME.ItemHeight = 16
        MetroSetComboBox_THEME.Items.AddRange(New Object() {"LIGHT", "DARK", "MISSION EDITOR", "SOFT BLUE", "ARMY OLIVE", "STEEL", "TRON", "BLUE ANGELS", "AIRFORCE BLUE", "THE MATRIX", "CLASSIC USNF"})
        MetroSetComboBox_THEME.Location = New System.Drawing.Point(1077, 514)
        MetroSetComboBox_THEME.Name = "MetroSetComboBox_THEME"
        MetroSetComboBox_THEME.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetComboBox_THEME.SelectedItemForeColor = System.Drawing.Color.White
        MetroSetComboBox_THEME.Size = New System.Drawing.Size(150, 22)
        MetroSetComboBox_THEME.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_THEME.StyleManager = StyleManager1
        MetroSetComboBox_THEME.TabIndex = 500
        MetroSetComboBox_THEME.ThemeAuthor = "Narwin"
        MetroSetComboBox_THEME.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_THEME, "Choose a Theme (w.i.p.)")
        MetroSetComboBox_THEME.Visible = False
        '
        'MetroSetLabel_APPSETTINGS_DEEPSCAN
        '
        MetroSetLabel_APPSETTINGS_DEEPSCAN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_APPSETTINGS_DEEPSCAN.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS_DEEPSCAN.Location = New System.Drawing.Point(10, 267)
        MetroSetLabel_APPSETTINGS_DEEPSCAN.Name = "MetroSetLabel_APPSETTINGS_DEEPSCAN"
        MetroSetLabel_APPSETTINGS_DEEPSCAN.Size = New System.Drawing.Size(330, 20)
        MetroSetLabel_APPSETTINGS_DEEPSCAN.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS_DEEPSCAN.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS_DEEPSCAN.TabIndex = 1334
        MetroSetLabel_APPSETTINGS_DEEPSCAN.Text = "Deep Scan Modules for folder size (Default is off)"
        MetroSetLabel_APPSETTINGS_DEEPSCAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_APPSETTINGS_DEEPSCAN.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS_DEEPSCAN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_PROFILE_PATH
        '
        MetroSetLabel_USER_PROFILE_PATH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_USER_PROFILE_PATH.IsDerivedStyle = True
        MetroSetLabel_USER_PROFILE_PATH.Location = New System.Drawing.Point(10, 375)
        MetroSetLabel_USER_PROFILE_PATH.Name = "MetroSetLabel_USER_PROFILE_PATH"
        MetroSetLabel_USER_PROFILE_PATH.Size = New System.Drawing.Size(500, 40)
        MetroSetLabel_USER_PROFILE_PATH.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_USER_PROFILE_PATH.StyleManager = StyleManager1
        MetroSetLabel_USER_PROFILE_PATH.TabIndex = 1332
        MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
        MetroSetLabel_USER_PROFILE_PATH.ThemeAuthor = "Narwin"
        MetroSetLabel_USER_PROFILE_PATH.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_OM
        '
        MetroSetLabel_APPSETTINGS_OM.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        MetroSetLabel_APPSETTINGS_OM.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS_OM.Location = New System.Drawing.Point(570, 338)
        MetroSetLabel_APPSETTINGS_OM.Name = "MetroSetLabel_APPSETTINGS_OM"
        MetroSetLabel_APPSETTINGS_OM.Size = New System.Drawing.Size(280, 20)
        MetroSetLabel_APPSETTINGS_OM.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS_OM.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS_OM.TabIndex = 1325
        MetroSetLabel_APPSETTINGS_OM.Text = "Oculus Mirror Configuration"
        MetroSetLabel_APPSETTINGS_OM.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS_OM.ThemeName = "MetroLight"
        '
        'MetroSetLabel_EXT_APPS
        '
        MetroSetLabel_EXT_APPS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        MetroSetLabel_EXT_APPS.IsDerivedStyle = True
        MetroSetLabel_EXT_APPS.Location = New System.Drawing.Point(570, 0)
        MetroSetLabel_EXT_APPS.Name = "MetroSetLabel_EXT_APPS"
        MetroSetLabel_EXT_APPS.Size = New System.Drawing.Size(280, 20)
        MetroSetLabel_EXT_APPS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_EXT_APPS.StyleManager = StyleManager1
        MetroSetLabel_EXT_APPS.TabIndex = 1322
        MetroSetLabel_EXT_APPS.Text = "External Applications"
        MetroSetLabel_EXT_APPS.ThemeAuthor = "Narwin"
        MetroSetLabel_EXT_APPS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS
        '
        MetroSetLabel_APPSETTINGS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        MetroSetLabel_APPSETTINGS.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS.Location = New System.Drawing.Point(0, 0)
        MetroSetLabel_APPSETTINGS.Name = "MetroSetLabel_APPSETTINGS"
        MetroSetLabel_APPSETTINGS.Size = New System.Drawing.Size(280, 20)
        MetroSetLabel_APPSETTINGS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS.TabIndex = 1313
        MetroSetLabel_APPSETTINGS.Text = "Application Settings"
        MetroSetLabel_APPSETTINGS.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_MIRRORSTREAMOPT
        '
        MetroSetSwitch_MIRRORSTREAMOPT.BackColor = System.Drawing.Color.Transparent
        MetroSetSwitch_MIRRORSTREAMOPT.BackgroundColor = System.Drawing.Color.Empty
        MetroSetSwitch_MIRRORSTREAMOPT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        MetroSetSwitch_MIRRORSTREAMOPT.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetSwitch_MIRRORSTREAMOPT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetSwitch_MIRRORSTREAMOPT.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetSwitch_MIRRORSTREAMOPT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetSwitch_MIRRORSTREAMOPT.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetSwitch_MIRRORSTREAMOPT.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroSetSwitch_MIRRORSTREAMOPT.IsDerivedStyle = True
        MetroSetSwitch_MIRRORSTREAMOPT.Location = New System.Drawing.Point(790, 363)
        MetroSetSwitch_MIRRORSTREAMOPT.Name = "MetroSetSwitch_MIRRORSTREAMOPT"
        MetroSetSwitch_MIRRORSTREAMOPT.Size = New System.Drawing.Size(58, 22)
        MetroSetSwitch_MIRRORSTREAMOPT.Style = MetroSet_UI.Enums.Style.Light
        MetroSetSwitch_MIRRORSTREAMOPT.StyleManager = StyleManager1
        MetroSetSwitch_MIRRORSTREAMOPT.Switched = False
        MetroSetSwitch_MIRRORSTREAMOPT.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        MetroSetSwitch_MIRRORSTREAMOPT.TabIndex = 5077
        MetroSetSwitch_MIRRORSTREAMOPT.ThemeAuthor = "Narwin"
        MetroSetSwitch_MIRRORSTREAMOPT.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetSwitch_MIRRORSTREAMOPT, "Oculus Mirror streaming optimized settings (Over-rides Rendering Mode and Size).")
        MetroSetSwitch_MIRRORSTREAMOPT.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetComboBox_RENDER_SIZE
        '
        MetroSetComboBox_RENDER_SIZE.AllowDrop = True
        MetroSetComboBox_RENDER_SIZE.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_RENDER_SIZE.BackColor = System.Drawing.Color.Transparent
        MetroSetComboBox_RENDER_SIZE.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        MetroSetComboBox_RENDER_SIZE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_RENDER_SIZE.CausesValidation = False
        MetroSetComboBox_RENDER_SIZE.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetComboBox_RENDER_SIZE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        MetroSetComboBox_RENDER_SIZE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetComboBox_RENDER_SIZE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        MetroSetComboBox_RENDER_SIZE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        MetroSetComboBox_RENDER_SIZE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        MetroSetComboBox_RENDER_SIZE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MetroSetComboBox_RENDER_SIZE.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        MetroSetComboBox_RENDER_SIZE.FormattingEnabled = True
        MetroSetComboBox_RENDER_SIZE.IsDerivedStyle = True
        MetroSetComboBox_RENDER_SIZE.ItemHeight = 20
        MetroSetComboBox_RENDER_SIZE.Items.AddRange(New Object() {"DEFAULT", "480P", "720P", "1080P", "1440P", "2160P"})
        MetroSetComboBox_RENDER_SIZE.Location = New System.Drawing.Point(731, 419)
        MetroSetComboBox_RENDER_SIZE.Name = "MetroSetComboBox_RENDER_SIZE"
        MetroSetComboBox_RENDER_SIZE.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetComboBox_RENDER_SIZE.SelectedItemForeColor = System.Drawing.Color.White
        MetroSetComboBox_RENDER_SIZE.Size = New System.Drawing.Size(202, 26)
        MetroSetComboBox_RENDER_SIZE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_RENDER_SIZE.StyleManager = StyleManager1
        MetroSetComboBox_RENDER_SIZE.TabIndex = 5076
        MetroSetComboBox_RENDER_SIZE.ThemeAuthor = "Narwin"
        MetroSetComboBox_RENDER_SIZE.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_RENDER_SIZE, "Oculus Mirror Render Resolution")
        '
        'MetroSetComboBox_RENDER_MODE
        '
        MetroSetComboBox_RENDER_MODE.AllowDrop = True
        MetroSetComboBox_RENDER_MODE.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_RENDER_MODE.BackColor = System.Drawing.Color.Transparent
        MetroSetComboBox_RENDER_MODE.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        MetroSetComboBox_RENDER_MODE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        MetroSetComboBox_RENDER_MODE.CausesValidation = False
        MetroSetComboBox_RENDER_MODE.Cursor = System.Windows.Forms.Cursors.Hand
        MetroSetComboBox_RENDER_MODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        MetroSetComboBox_RENDER_MODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MetroSetComboBox_RENDER_MODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        MetroSetComboBox_RENDER_MODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        MetroSetComboBox_RENDER_MODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        MetroSetComboBox_RENDER_MODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MetroSetComboBox_RENDER_MODE.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        MetroSetComboBox_RENDER_MODE.FormattingEnabled = True
        MetroSetComboBox_RENDER_MODE.IsDerivedStyle = True
        MetroSetComboBox_RENDER_MODE.ItemHeight = 20
        MetroSetComboBox_RENDER_MODE.Items.AddRange(New Object() {"Rectilinear Both Eyes", "Post Distortion Both Eyes", "Render Left Eye Only", "Render Right Eye Only"})
        MetroSetComboBox_RENDER_MODE.Location = New System.Drawing.Point(731, 390)
        MetroSetComboBox_RENDER_MODE.Name = "MetroSetComboBox_RENDER_MODE"
        MetroSetComboBox_RENDER_MODE.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroSetComboBox_RENDER_MODE.SelectedItemForeColor = System.Drawing.Color.White
        MetroSetComboBox_RENDER_MODE.Size = New System.Drawing.Size(202, 26)
        MetroSetComboBox_RENDER_MODE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetComboBox_RENDER_MODE.StyleManager = StyleManager1
        MetroSetComboBox_RENDER_MODE.TabIndex = 5075
        MetroSetComboBox_RENDER_MODE.ThemeAuthor = "Narwin"
        MetroSetComboBox_RENDER_MODE.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetComboBox_RENDER_MODE, "Oculus Mirror Rendering Mode")
        '
        'CheckBox_TEAMSPEAK
        '
        CheckBox_TEAMSPEAK.BackColor = System.Drawing.Color.Transparent
        CheckBox_TEAMSPEAK.BackgroundColor = System.Drawing.Color.White
        CheckBox_TEAMSPEAK.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_TEAMSPEAK.Checked = False
        CheckBox_TEAMSPEAK.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_TEAMSPEAK.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_TEAMSPEAK.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_TEAMSPEAK.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_TEAMSPEAK.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_TEAMSPEAK.IsDerivedStyle = True
        CheckBox_TEAMSPEAK.Location = New System.Drawing.Point(590, 25)
        CheckBox_TEAMSPEAK.Name = "CheckBox_TEAMSPEAK"
        CheckBox_TEAMSPEAK.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_TEAMSPEAK.Size = New System.Drawing.Size(143, 16)
        CheckBox_TEAMSPEAK.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_TEAMSPEAK.StyleManager = StyleManager1
        CheckBox_TEAMSPEAK.TabIndex = 1516
        CheckBox_TEAMSPEAK.Text = "Team Speak Client"
        CheckBox_TEAMSPEAK.ThemeAuthor = "Narwin"
        CheckBox_TEAMSPEAK.ThemeName = "MetroLight"
        '
        'CheckBox_CUS_05
        '
        CheckBox_CUS_05.BackColor = System.Drawing.Color.Transparent
        CheckBox_CUS_05.BackgroundColor = System.Drawing.Color.White
        CheckBox_CUS_05.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_CUS_05.Checked = False
        CheckBox_CUS_05.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_CUS_05.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_CUS_05.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_CUS_05.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_CUS_05.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_CUS_05.IsDerivedStyle = True
        CheckBox_CUS_05.Location = New System.Drawing.Point(590, 277)
        CheckBox_CUS_05.Name = "CheckBox_CUS_05"
        CheckBox_CUS_05.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_CUS_05.Size = New System.Drawing.Size(143, 16)
        CheckBox_CUS_05.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_CUS_05.StyleManager = StyleManager1
        CheckBox_CUS_05.TabIndex = 5068
        CheckBox_CUS_05.Text = "Custom App #5"
        CheckBox_CUS_05.ThemeAuthor = "Narwin"
        CheckBox_CUS_05.ThemeName = "MetroLight"
        '
        'CheckBox_CUS_04
        '
        CheckBox_CUS_04.BackColor = System.Drawing.Color.Transparent
        CheckBox_CUS_04.BackgroundColor = System.Drawing.Color.White
        CheckBox_CUS_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_CUS_04.Checked = False
        CheckBox_CUS_04.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_CUS_04.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_CUS_04.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_CUS_04.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_CUS_04.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_CUS_04.IsDerivedStyle = True
        CheckBox_CUS_04.Location = New System.Drawing.Point(590, 256)
        CheckBox_CUS_04.Name = "CheckBox_CUS_04"
        CheckBox_CUS_04.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_CUS_04.Size = New System.Drawing.Size(143, 16)
        CheckBox_CUS_04.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_CUS_04.StyleManager = StyleManager1
        CheckBox_CUS_04.TabIndex = 5061
        CheckBox_CUS_04.Text = "Custom App #4"
        CheckBox_CUS_04.ThemeAuthor = "Narwin"
        CheckBox_CUS_04.ThemeName = "MetroLight"
        '
        'CheckBox_CUS_03
        '
        CheckBox_CUS_03.BackColor = System.Drawing.Color.Transparent
        CheckBox_CUS_03.BackgroundColor = System.Drawing.Color.White
        CheckBox_CUS_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_CUS_03.Checked = False
        CheckBox_CUS_03.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_CUS_03.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_CUS_03.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_CUS_03.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_CUS_03.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_CUS_03.IsDerivedStyle = True
        CheckBox_CUS_03.Location = New System.Drawing.Point(590, 235)
        CheckBox_CUS_03.Name = "CheckBox_CUS_03"
        CheckBox_CUS_03.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_CUS_03.Size = New System.Drawing.Size(143, 16)
        CheckBox_CUS_03.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_CUS_03.StyleManager = StyleManager1
        CheckBox_CUS_03.TabIndex = 5054
        CheckBox_CUS_03.Text = "Custom App #3"
        CheckBox_CUS_03.ThemeAuthor = "Narwin"
        CheckBox_CUS_03.ThemeName = "MetroLight"
        '
        'CheckBox_CUS_02
        '
        CheckBox_CUS_02.BackColor = System.Drawing.Color.Transparent
        CheckBox_CUS_02.BackgroundColor = System.Drawing.Color.White
        CheckBox_CUS_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_CUS_02.Checked = False
        CheckBox_CUS_02.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_CUS_02.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_CUS_02.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_CUS_02.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_CUS_02.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_CUS_02.IsDerivedStyle = True
        CheckBox_CUS_02.Location = New System.Drawing.Point(590, 214)
        CheckBox_CUS_02.Name = "CheckBox_CUS_02"
        CheckBox_CUS_02.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_CUS_02.Size = New System.Drawing.Size(143, 16)
        CheckBox_CUS_02.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_CUS_02.StyleManager = StyleManager1
        CheckBox_CUS_02.TabIndex = 5047
        CheckBox_CUS_02.Text = "Custom App #2"
        CheckBox_CUS_02.ThemeAuthor = "Narwin"
        CheckBox_CUS_02.ThemeName = "MetroLight"
        '
        'CheckBox_CUS_01
        '
        CheckBox_CUS_01.BackColor = System.Drawing.Color.Transparent
        CheckBox_CUS_01.BackgroundColor = System.Drawing.Color.White
        CheckBox_CUS_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_CUS_01.Checked = False
        CheckBox_CUS_01.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_CUS_01.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_CUS_01.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_CUS_01.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_CUS_01.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_CUS_01.IsDerivedStyle = True
        CheckBox_CUS_01.Location = New System.Drawing.Point(590, 193)
        CheckBox_CUS_01.Name = "CheckBox_CUS_01"
        CheckBox_CUS_01.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_CUS_01.Size = New System.Drawing.Size(143, 16)
        CheckBox_CUS_01.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_CUS_01.StyleManager = StyleManager1
        CheckBox_CUS_01.TabIndex = 5040
        CheckBox_CUS_01.Text = "Custom App #1"
        CheckBox_CUS_01.ThemeAuthor = "Narwin"
        CheckBox_CUS_01.ThemeName = "MetroLight"
        '
        'CheckBox_OpenComposite
        '
        CheckBox_OpenComposite.BackColor = System.Drawing.Color.Transparent
        CheckBox_OpenComposite.BackgroundColor = System.Drawing.Color.White
        CheckBox_OpenComposite.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_OpenComposite.Checked = False
        CheckBox_OpenComposite.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_OpenComposite.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_OpenComposite.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_OpenComposite.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_OpenComposite.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_OpenComposite.IsDerivedStyle = True
        CheckBox_OpenComposite.Location = New System.Drawing.Point(590, 151)
        CheckBox_OpenComposite.Name = "CheckBox_OpenComposite"
        CheckBox_OpenComposite.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_OpenComposite.Size = New System.Drawing.Size(143, 16)
        CheckBox_OpenComposite.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_OpenComposite.StyleManager = StyleManager1
        CheckBox_OpenComposite.TabIndex = 5034
        CheckBox_OpenComposite.Text = "Open Composite"
        CheckBox_OpenComposite.ThemeAuthor = "Narwin"
        CheckBox_OpenComposite.ThemeName = "MetroLight"
        '
        'CheckBox_STEAMVR
        '
        CheckBox_STEAMVR.BackColor = System.Drawing.Color.Transparent
        CheckBox_STEAMVR.BackgroundColor = System.Drawing.Color.White
        CheckBox_STEAMVR.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_STEAMVR.Checked = False
        CheckBox_STEAMVR.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_STEAMVR.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_STEAMVR.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_STEAMVR.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_STEAMVR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_STEAMVR.IsDerivedStyle = True
        CheckBox_STEAMVR.Location = New System.Drawing.Point(590, 130)
        CheckBox_STEAMVR.Name = "CheckBox_STEAMVR"
        CheckBox_STEAMVR.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_STEAMVR.Size = New System.Drawing.Size(143, 16)
        CheckBox_STEAMVR.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_STEAMVR.StyleManager = StyleManager1
        CheckBox_STEAMVR.TabIndex = 5031
        CheckBox_STEAMVR.Text = "Steam VR Client"
        CheckBox_STEAMVR.ThemeAuthor = "Narwin"
        CheckBox_STEAMVR.ThemeName = "MetroLight"
        '
        'CheckBox_OCULUS
        '
        CheckBox_OCULUS.BackColor = System.Drawing.Color.Transparent
        CheckBox_OCULUS.BackgroundColor = System.Drawing.Color.White
        CheckBox_OCULUS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_OCULUS.Checked = False
        CheckBox_OCULUS.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_OCULUS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_OCULUS.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_OCULUS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_OCULUS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_OCULUS.IsDerivedStyle = True
        CheckBox_OCULUS.Location = New System.Drawing.Point(590, 109)
        CheckBox_OCULUS.Name = "CheckBox_OCULUS"
        CheckBox_OCULUS.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_OCULUS.Size = New System.Drawing.Size(143, 16)
        CheckBox_OCULUS.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_OCULUS.StyleManager = StyleManager1
        CheckBox_OCULUS.TabIndex = 5028
        CheckBox_OCULUS.Text = "Oculus VR Client"
        CheckBox_OCULUS.ThemeAuthor = "Narwin"
        CheckBox_OCULUS.ThemeName = "MetroLight"
        '
        'CheckBox_SRS
        '
        CheckBox_SRS.BackColor = System.Drawing.Color.Transparent
        CheckBox_SRS.BackgroundColor = System.Drawing.Color.White
        CheckBox_SRS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_SRS.Checked = False
        CheckBox_SRS.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_SRS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_SRS.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_SRS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_SRS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_SRS.IsDerivedStyle = True
        CheckBox_SRS.Location = New System.Drawing.Point(590, 88)
        CheckBox_SRS.Name = "CheckBox_SRS"
        CheckBox_SRS.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_SRS.Size = New System.Drawing.Size(143, 16)
        CheckBox_SRS.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_SRS.StyleManager = StyleManager1
        CheckBox_SRS.TabIndex = 5025
        CheckBox_SRS.Text = "S.R.S. Client"
        CheckBox_SRS.ThemeAuthor = "Narwin"
        CheckBox_SRS.ThemeName = "MetroLight"
        '
        'CheckBox_TACVIEW
        '
        CheckBox_TACVIEW.BackColor = System.Drawing.Color.Transparent
        CheckBox_TACVIEW.BackgroundColor = System.Drawing.Color.White
        CheckBox_TACVIEW.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_TACVIEW.Checked = False
        CheckBox_TACVIEW.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_TACVIEW.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_TACVIEW.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_TACVIEW.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_TACVIEW.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_TACVIEW.IsDerivedStyle = True
        CheckBox_TACVIEW.Location = New System.Drawing.Point(590, 67)
        CheckBox_TACVIEW.Name = "CheckBox_TACVIEW"
        CheckBox_TACVIEW.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_TACVIEW.Size = New System.Drawing.Size(143, 16)
        CheckBox_TACVIEW.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_TACVIEW.StyleManager = StyleManager1
        CheckBox_TACVIEW.TabIndex = 5022
        CheckBox_TACVIEW.Text = "Tacview Client"
        CheckBox_TACVIEW.ThemeAuthor = "Narwin"
        CheckBox_TACVIEW.ThemeName = "MetroLight"
        '
        'CheckBox_TRACKIR
        '
        CheckBox_TRACKIR.BackColor = System.Drawing.Color.Transparent
        CheckBox_TRACKIR.BackgroundColor = System.Drawing.Color.White
        CheckBox_TRACKIR.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        CheckBox_TRACKIR.Checked = False
        CheckBox_TRACKIR.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        CheckBox_TRACKIR.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        CheckBox_TRACKIR.Cursor = System.Windows.Forms.Cursors.Hand
        CheckBox_TRACKIR.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        CheckBox_TRACKIR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        CheckBox_TRACKIR.IsDerivedStyle = True
        CheckBox_TRACKIR.Location = New System.Drawing.Point(590, 46)
        CheckBox_TRACKIR.Name = "CheckBox_TRACKIR"
        CheckBox_TRACKIR.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        CheckBox_TRACKIR.Size = New System.Drawing.Size(143, 16)
        CheckBox_TRACKIR.Style = MetroSet_UI.Enums.Style.Light
        CheckBox_TRACKIR.StyleManager = StyleManager1
        CheckBox_TRACKIR.TabIndex = 5019
        CheckBox_TRACKIR.Text = "Track IR Client"
        CheckBox_TRACKIR.ThemeAuthor = "Narwin"
        CheckBox_TRACKIR.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_THEME
        '
        MetroSetLabel_APPSETTINGS_THEME.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_APPSETTINGS_THEME.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS_THEME.Location = New System.Drawing.Point(10, 23)
        MetroSetLabel_APPSETTINGS_THEME.Name = "MetroSetLabel_APPSETTINGS_THEME"
        MetroSetLabel_APPSETTINGS_THEME.Size = New System.Drawing.Size(330, 20)
        MetroSetLabel_APPSETTINGS_THEME.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS_THEME.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS_THEME.TabIndex = 1314
        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: Light"
        MetroSetLabel_APPSETTINGS_THEME.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_APPSETTINGS_THEME.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS_THEME.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_MINIMIZED
        '
        MetroSetLabel_APPSETTINGS_MINIMIZED.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_APPSETTINGS_MINIMIZED.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS_MINIMIZED.Location = New System.Drawing.Point(10, 105)
        MetroSetLabel_APPSETTINGS_MINIMIZED.Name = "MetroSetLabel_APPSETTINGS_MINIMIZED"
        MetroSetLabel_APPSETTINGS_MINIMIZED.Size = New System.Drawing.Size(330, 20)
        MetroSetLabel_APPSETTINGS_MINIMIZED.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS_MINIMIZED.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS_MINIMIZED.TabIndex = 1315
        MetroSetLabel_APPSETTINGS_MINIMIZED.Text = "Start App Minimized (Default is Off)"
        MetroSetLabel_APPSETTINGS_MINIMIZED.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_APPSETTINGS_MINIMIZED.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS_MINIMIZED.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_HIDE
        '
        MetroSetLabel_APPSETTINGS_HIDE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_APPSETTINGS_HIDE.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS_HIDE.Location = New System.Drawing.Point(10, 159)
        MetroSetLabel_APPSETTINGS_HIDE.Name = "MetroSetLabel_APPSETTINGS_HIDE"
        MetroSetLabel_APPSETTINGS_HIDE.Size = New System.Drawing.Size(330, 20)
        MetroSetLabel_APPSETTINGS_HIDE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS_HIDE.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS_HIDE.TabIndex = 1316
        MetroSetLabel_APPSETTINGS_HIDE.Text = "Hide App while Sim is active (Default is Off)"
        MetroSetLabel_APPSETTINGS_HIDE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_APPSETTINGS_HIDE.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS_HIDE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_NOTIFICATIONS
        '
        MetroSetLabel_APPSETTINGS_NOTIFICATIONS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_APPSETTINGS_NOTIFICATIONS.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS_NOTIFICATIONS.Location = New System.Drawing.Point(10, 186)
        MetroSetLabel_APPSETTINGS_NOTIFICATIONS.Name = "MetroSetLabel_APPSETTINGS_NOTIFICATIONS"
        MetroSetLabel_APPSETTINGS_NOTIFICATIONS.Size = New System.Drawing.Size(330, 20)
        MetroSetLabel_APPSETTINGS_NOTIFICATIONS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS_NOTIFICATIONS.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS_NOTIFICATIONS.TabIndex = 1317
        MetroSetLabel_APPSETTINGS_NOTIFICATIONS.Text = "Windows Notifications (Default is Off)"
        MetroSetLabel_APPSETTINGS_NOTIFICATIONS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_APPSETTINGS_NOTIFICATIONS.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS_NOTIFICATIONS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_UPDATE
        '
        MetroSetLabel_APPSETTINGS_UPDATE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_APPSETTINGS_UPDATE.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS_UPDATE.Location = New System.Drawing.Point(10, 213)
        MetroSetLabel_APPSETTINGS_UPDATE.Name = "MetroSetLabel_APPSETTINGS_UPDATE"
        MetroSetLabel_APPSETTINGS_UPDATE.Size = New System.Drawing.Size(330, 20)
        MetroSetLabel_APPSETTINGS_UPDATE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS_UPDATE.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS_UPDATE.TabIndex = 1318
        MetroSetLabel_APPSETTINGS_UPDATE.Text = "Application Auto Update (Disabled)"
        MetroSetLabel_APPSETTINGS_UPDATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_APPSETTINGS_UPDATE.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS_UPDATE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_PROMPT
        '
        MetroSetLabel_APPSETTINGS_PROMPT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_APPSETTINGS_PROMPT.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS_PROMPT.Location = New System.Drawing.Point(10, 240)
        MetroSetLabel_APPSETTINGS_PROMPT.Name = "MetroSetLabel_APPSETTINGS_PROMPT"
        MetroSetLabel_APPSETTINGS_PROMPT.Size = New System.Drawing.Size(330, 20)
        MetroSetLabel_APPSETTINGS_PROMPT.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS_PROMPT.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS_PROMPT.TabIndex = 1320
        MetroSetLabel_APPSETTINGS_PROMPT.Text = "Prompt user to remove mods (Default is Off)"
        MetroSetLabel_APPSETTINGS_PROMPT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_APPSETTINGS_PROMPT.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS_PROMPT.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_USERPROFILE
        '
        MetroSetLabel_APPSETTINGS_USERPROFILE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_APPSETTINGS_USERPROFILE.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS_USERPROFILE.Location = New System.Drawing.Point(10, 321)
        MetroSetLabel_APPSETTINGS_USERPROFILE.Name = "MetroSetLabel_APPSETTINGS_USERPROFILE"
        MetroSetLabel_APPSETTINGS_USERPROFILE.Size = New System.Drawing.Size(330, 20)
        MetroSetLabel_APPSETTINGS_USERPROFILE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS_USERPROFILE.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS_USERPROFILE.TabIndex = 1321
        MetroSetLabel_APPSETTINGS_USERPROFILE.Text = "Use custom User Profile folder (Default is Off)"
        MetroSetLabel_APPSETTINGS_USERPROFILE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_APPSETTINGS_USERPROFILE.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS_USERPROFILE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_OM_MODE
        '
        MetroSetLabel_APPSETTINGS_OM_MODE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_APPSETTINGS_OM_MODE.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS_OM_MODE.Location = New System.Drawing.Point(590, 392)
        MetroSetLabel_APPSETTINGS_OM_MODE.Name = "MetroSetLabel_APPSETTINGS_OM_MODE"
        MetroSetLabel_APPSETTINGS_OM_MODE.Size = New System.Drawing.Size(330, 22)
        MetroSetLabel_APPSETTINGS_OM_MODE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS_OM_MODE.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS_OM_MODE.TabIndex = 1326
        MetroSetLabel_APPSETTINGS_OM_MODE.Text = "Rendering Mode:"
        MetroSetLabel_APPSETTINGS_OM_MODE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_APPSETTINGS_OM_MODE.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS_OM_MODE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_OM_SIZE
        '
        MetroSetLabel_APPSETTINGS_OM_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_APPSETTINGS_OM_SIZE.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS_OM_SIZE.Location = New System.Drawing.Point(590, 421)
        MetroSetLabel_APPSETTINGS_OM_SIZE.Name = "MetroSetLabel_APPSETTINGS_OM_SIZE"
        MetroSetLabel_APPSETTINGS_OM_SIZE.Size = New System.Drawing.Size(330, 22)
        MetroSetLabel_APPSETTINGS_OM_SIZE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS_OM_SIZE.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS_OM_SIZE.TabIndex = 1327
        MetroSetLabel_APPSETTINGS_OM_SIZE.Text = "Rendering Size:"
        MetroSetLabel_APPSETTINGS_OM_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_APPSETTINGS_OM_SIZE.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS_OM_SIZE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_OM_STREAM
        '
        MetroSetLabel_APPSETTINGS_OM_STREAM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_APPSETTINGS_OM_STREAM.IsDerivedStyle = True
        MetroSetLabel_APPSETTINGS_OM_STREAM.Location = New System.Drawing.Point(590, 363)
        MetroSetLabel_APPSETTINGS_OM_STREAM.Name = "MetroSetLabel_APPSETTINGS_OM_STREAM"
        MetroSetLabel_APPSETTINGS_OM_STREAM.Size = New System.Drawing.Size(330, 22)
        MetroSetLabel_APPSETTINGS_OM_STREAM.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APPSETTINGS_OM_STREAM.StyleManager = StyleManager1
        MetroSetLabel_APPSETTINGS_OM_STREAM.TabIndex = 1328
        MetroSetLabel_APPSETTINGS_OM_STREAM.Text = "Streaming Optimized Settings:"
        MetroSetLabel_APPSETTINGS_OM_STREAM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_APPSETTINGS_OM_STREAM.ThemeAuthor = "Narwin"
        MetroSetLabel_APPSETTINGS_OM_STREAM.ThemeName = "MetroLight"
        '
        'MetroSetLabel_TAB_STYLE
        '
        MetroSetLabel_TAB_STYLE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_TAB_STYLE.IsDerivedStyle = True
        MetroSetLabel_TAB_STYLE.Location = New System.Drawing.Point(10, 51)
        MetroSetLabel_TAB_STYLE.Name = "MetroSetLabel_TAB_STYLE"
        MetroSetLabel_TAB_STYLE.Size = New System.Drawing.Size(330, 20)
        MetroSetLabel_TAB_STYLE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_TAB_STYLE.StyleManager = StyleManager1
        MetroSetLabel_TAB_STYLE.TabIndex = 1409
        MetroSetLabel_TAB_STYLE.Text = "Use Theme Alternate Tab Style (Default is Off)"
        MetroSetLabel_TAB_STYLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_TAB_STYLE.ThemeAuthor = "Narwin"
        MetroSetLabel_TAB_STYLE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APP_USER_LOCATION
        '
        MetroSetLabel_APP_USER_LOCATION.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_APP_USER_LOCATION.IsDerivedStyle = True
        MetroSetLabel_APP_USER_LOCATION.Location = New System.Drawing.Point(10, 78)
        MetroSetLabel_APP_USER_LOCATION.Name = "MetroSetLabel_APP_USER_LOCATION"
        MetroSetLabel_APP_USER_LOCATION.Size = New System.Drawing.Size(330, 20)
        MetroSetLabel_APP_USER_LOCATION.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_APP_USER_LOCATION.StyleManager = StyleManager1
        MetroSetLabel_APP_USER_LOCATION.TabIndex = 5080
        MetroSetLabel_APP_USER_LOCATION.Text = "Open App in Last Known Position (Default is Off)"
        MetroSetLabel_APP_USER_LOCATION.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_APP_USER_LOCATION.ThemeAuthor = "Narwin"
        MetroSetLabel_APP_USER_LOCATION.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_MAIN_ABOUT
        '
        TAB_CONTROL_MAIN_ABOUT.BaseColor = System.Drawing.Color.White
        TAB_CONTROL_MAIN_ABOUT.Controls.Add(Me.Button_ABOUT_EDFORUMS)
        TAB_CONTROL_MAIN_ABOUT.Controls.Add(Me.Button_ABOUT_FACEBOOK)
        TAB_CONTROL_MAIN_ABOUT.Controls.Add(Me.PictureBox_DULU_LOGO)
        TAB_CONTROL_MAIN_ABOUT.Controls.Add(Me.Button_ABOUT_DONATE)
        TAB_CONTROL_MAIN_ABOUT.Controls.Add(Me.MetroSetLabel_ABOUT_CREDITS)
        TAB_CONTROL_MAIN_ABOUT.Controls.Add(Me.MetroSetLabel_ABOUT_SOFTWARE)
        TAB_CONTROL_MAIN_ABOUT.Controls.Add(Me.MetroSetLabel_ABOUT_GOAL)
        TAB_CONTROL_MAIN_ABOUT.Font = Nothing
        TAB_CONTROL_MAIN_ABOUT.ImageIndex = 0
        TAB_CONTROL_MAIN_ABOUT.ImageKey = Nothing
        TAB_CONTROL_MAIN_ABOUT.IsDerivedStyle = True
        TAB_CONTROL_MAIN_ABOUT.Location = New System.Drawing.Point(4, 42)
        TAB_CONTROL_MAIN_ABOUT.Name = "TAB_CONTROL_MAIN_ABOUT"
        TAB_CONTROL_MAIN_ABOUT.Size = New System.Drawing.Size(1236, 666)
        TAB_CONTROL_MAIN_ABOUT.Style = MetroSet_UI.Enums.Style.Light
        TAB_CONTROL_MAIN_ABOUT.StyleManager = StyleManager1
        TAB_CONTROL_MAIN_ABOUT.TabIndex = 6
        TAB_CONTROL_MAIN_ABOUT.Text = "About"
        TAB_CONTROL_MAIN_ABOUT.ThemeAuthor = "Narwin"
    End Sub
End Class
