Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Dim ChartArea83 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend83 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim ChartArea84 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend84 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Me.MetroSetLabel_SIZE_SCREENSHOTS.Size = New System.Drawing.Size(77, 18)
        Me.MetroSetLabel_SIZE_SCREENSHOTS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SIZE_SCREENSHOTS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SIZE_SCREENSHOTS.TabIndex = 2059
        Me.MetroSetLabel_SIZE_SCREENSHOTS.Text = "0.00 GB"
        Me.MetroSetLabel_SIZE_SCREENSHOTS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_SCREENSHOTS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SIZE_SCREENSHOTS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_SCREENSHOTS
        '
        Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS.IsDerivedStyle = True
        Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS.Location = New System.Drawing.Point(36, 198)
        Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS.Name = "MetroSetLabel_SAVEDGAMES_SCREENSHOTS"
        Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS.Size = New System.Drawing.Size(141, 18)
        Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS.TabIndex = 2058
        Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS.Text = "Screenshots Folder:"
        Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_MISSIONS
        '
        Me.MetroSetLabel_SIZE_MISSIONS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SIZE_MISSIONS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_MISSIONS.IsDerivedStyle = True
        Me.MetroSetLabel_SIZE_MISSIONS.Location = New System.Drawing.Point(174, 177)
        Me.MetroSetLabel_SIZE_MISSIONS.Name = "MetroSetLabel_SIZE_MISSIONS"
        Me.MetroSetLabel_SIZE_MISSIONS.Size = New System.Drawing.Size(77, 18)
        Me.MetroSetLabel_SIZE_MISSIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SIZE_MISSIONS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SIZE_MISSIONS.TabIndex = 2057
        Me.MetroSetLabel_SIZE_MISSIONS.Text = "0.00 GB"
        Me.MetroSetLabel_SIZE_MISSIONS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_MISSIONS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SIZE_MISSIONS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_MISSIONS
        '
        Me.MetroSetLabel_SAVEDGAMES_MISSIONS.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetLabel_SAVEDGAMES_MISSIONS.IsDerivedStyle = True
        Me.MetroSetLabel_SAVEDGAMES_MISSIONS.Location = New System.Drawing.Point(36, 177)
        Me.MetroSetLabel_SAVEDGAMES_MISSIONS.Name = "MetroSetLabel_SAVEDGAMES_MISSIONS"
        Me.MetroSetLabel_SAVEDGAMES_MISSIONS.Size = New System.Drawing.Size(141, 18)
        Me.MetroSetLabel_SAVEDGAMES_MISSIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SAVEDGAMES_MISSIONS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SAVEDGAMES_MISSIONS.TabIndex = 2056
        Me.MetroSetLabel_SAVEDGAMES_MISSIONS.Text = "Missions Folder:"
        Me.MetroSetLabel_SAVEDGAMES_MISSIONS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SAVEDGAMES_MISSIONS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SAVEDGAMES_MISSIONS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_USERMODS
        '
        Me.MetroSetLabel_SIZE_USERMODS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SIZE_USERMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_USERMODS.IsDerivedStyle = True
        Me.MetroSetLabel_SIZE_USERMODS.Location = New System.Drawing.Point(174, 261)
        Me.MetroSetLabel_SIZE_USERMODS.Name = "MetroSetLabel_SIZE_USERMODS"
        Me.MetroSetLabel_SIZE_USERMODS.Size = New System.Drawing.Size(77, 18)
        Me.MetroSetLabel_SIZE_USERMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SIZE_USERMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SIZE_USERMODS.TabIndex = 2055
        Me.MetroSetLabel_SIZE_USERMODS.Text = "0.00 GB"
        Me.MetroSetLabel_SIZE_USERMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_USERMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SIZE_USERMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_USERMODS
        '
        Me.MetroSetLabel_SAVEDGAMES_USERMODS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SAVEDGAMES_USERMODS.IsDerivedStyle = True
        Me.MetroSetLabel_SAVEDGAMES_USERMODS.Location = New System.Drawing.Point(36, 261)
        Me.MetroSetLabel_SAVEDGAMES_USERMODS.Name = "MetroSetLabel_SAVEDGAMES_USERMODS"
        Me.MetroSetLabel_SAVEDGAMES_USERMODS.Size = New System.Drawing.Size(141, 18)
        Me.MetroSetLabel_SAVEDGAMES_USERMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SAVEDGAMES_USERMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SAVEDGAMES_USERMODS.TabIndex = 2054
        Me.MetroSetLabel_SAVEDGAMES_USERMODS.Text = "User Mods Folder:"
        Me.MetroSetLabel_SAVEDGAMES_USERMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SAVEDGAMES_USERMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SAVEDGAMES_USERMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_METASHADERS
        '
        Me.MetroSetLabel_SIZE_METASHADERS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SIZE_METASHADERS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_METASHADERS.IsDerivedStyle = True
        Me.MetroSetLabel_SIZE_METASHADERS.Location = New System.Drawing.Point(174, 135)
        Me.MetroSetLabel_SIZE_METASHADERS.Name = "MetroSetLabel_SIZE_METASHADERS"
        Me.MetroSetLabel_SIZE_METASHADERS.Size = New System.Drawing.Size(77, 18)
        Me.MetroSetLabel_SIZE_METASHADERS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SIZE_METASHADERS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SIZE_METASHADERS.TabIndex = 2053
        Me.MetroSetLabel_SIZE_METASHADERS.Text = "0.00 GB"
        Me.MetroSetLabel_SIZE_METASHADERS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_METASHADERS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SIZE_METASHADERS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_METASHADERS
        '
        Me.MetroSetLabel_SAVEDGAMES_METASHADERS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SAVEDGAMES_METASHADERS.IsDerivedStyle = True
        Me.MetroSetLabel_SAVEDGAMES_METASHADERS.Location = New System.Drawing.Point(36, 135)
        Me.MetroSetLabel_SAVEDGAMES_METASHADERS.Name = "MetroSetLabel_SAVEDGAMES_METASHADERS"
        Me.MetroSetLabel_SAVEDGAMES_METASHADERS.Size = New System.Drawing.Size(141, 18)
        Me.MetroSetLabel_SAVEDGAMES_METASHADERS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SAVEDGAMES_METASHADERS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SAVEDGAMES_METASHADERS.TabIndex = 2052
        Me.MetroSetLabel_SAVEDGAMES_METASHADERS.Text = "Meta Shaders Folder:"
        Me.MetroSetLabel_SAVEDGAMES_METASHADERS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SAVEDGAMES_METASHADERS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SAVEDGAMES_METASHADERS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_SHADER
        '
        Me.MetroSetLabel_SIZE_SHADER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SIZE_SHADER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_SHADER.IsDerivedStyle = True
        Me.MetroSetLabel_SIZE_SHADER.Location = New System.Drawing.Point(174, 114)
        Me.MetroSetLabel_SIZE_SHADER.Name = "MetroSetLabel_SIZE_SHADER"
        Me.MetroSetLabel_SIZE_SHADER.Size = New System.Drawing.Size(77, 18)
        Me.MetroSetLabel_SIZE_SHADER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SIZE_SHADER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SIZE_SHADER.TabIndex = 2051
        Me.MetroSetLabel_SIZE_SHADER.Text = "0.00 GB"
        Me.MetroSetLabel_SIZE_SHADER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_SHADER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SIZE_SHADER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_SHADERS
        '
        Me.MetroSetLabel_SAVEDGAMES_SHADERS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SAVEDGAMES_SHADERS.IsDerivedStyle = True
        Me.MetroSetLabel_SAVEDGAMES_SHADERS.Location = New System.Drawing.Point(64, 114)
        Me.MetroSetLabel_SAVEDGAMES_SHADERS.Name = "MetroSetLabel_SAVEDGAMES_SHADERS"
        Me.MetroSetLabel_SAVEDGAMES_SHADERS.Size = New System.Drawing.Size(113, 18)
        Me.MetroSetLabel_SAVEDGAMES_SHADERS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SAVEDGAMES_SHADERS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SAVEDGAMES_SHADERS.TabIndex = 2050
        Me.MetroSetLabel_SAVEDGAMES_SHADERS.Text = "Shaders Folder:"
        Me.MetroSetLabel_SAVEDGAMES_SHADERS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SAVEDGAMES_SHADERS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SAVEDGAMES_SHADERS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_CFG
        '
        Me.MetroSetLabel_SIZE_CFG.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SIZE_CFG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_CFG.IsDerivedStyle = True
        Me.MetroSetLabel_SIZE_CFG.Location = New System.Drawing.Point(174, 93)
        Me.MetroSetLabel_SIZE_CFG.Name = "MetroSetLabel_SIZE_CFG"
        Me.MetroSetLabel_SIZE_CFG.Size = New System.Drawing.Size(77, 18)
        Me.MetroSetLabel_SIZE_CFG.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SIZE_CFG.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SIZE_CFG.TabIndex = 2049
        Me.MetroSetLabel_SIZE_CFG.Text = "0.00 GB"
        Me.MetroSetLabel_SIZE_CFG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_CFG.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SIZE_CFG.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_CONFIG
        '
        Me.MetroSetLabel_SAVEDGAMES_CONFIG.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SAVEDGAMES_CONFIG.IsDerivedStyle = True
        Me.MetroSetLabel_SAVEDGAMES_CONFIG.Location = New System.Drawing.Point(64, 93)
        Me.MetroSetLabel_SAVEDGAMES_CONFIG.Name = "MetroSetLabel_SAVEDGAMES_CONFIG"
        Me.MetroSetLabel_SAVEDGAMES_CONFIG.Size = New System.Drawing.Size(113, 18)
        Me.MetroSetLabel_SAVEDGAMES_CONFIG.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SAVEDGAMES_CONFIG.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SAVEDGAMES_CONFIG.TabIndex = 2048
        Me.MetroSetLabel_SAVEDGAMES_CONFIG.Text = "Config Folder:"
        Me.MetroSetLabel_SAVEDGAMES_CONFIG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SAVEDGAMES_CONFIG.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SAVEDGAMES_CONFIG.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_USRPROF_TOT
        '
        Me.MetroSetLabel_SIZE_USRPROF_TOT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SIZE_USRPROF_TOT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_USRPROF_TOT.IsDerivedStyle = True
        Me.MetroSetLabel_SIZE_USRPROF_TOT.Location = New System.Drawing.Point(174, 408)
        Me.MetroSetLabel_SIZE_USRPROF_TOT.Name = "MetroSetLabel_SIZE_USRPROF_TOT"
        Me.MetroSetLabel_SIZE_USRPROF_TOT.Size = New System.Drawing.Size(77, 18)
        Me.MetroSetLabel_SIZE_USRPROF_TOT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SIZE_USRPROF_TOT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SIZE_USRPROF_TOT.TabIndex = 2047
        Me.MetroSetLabel_SIZE_USRPROF_TOT.Text = "0.00 GB"
        Me.MetroSetLabel_SIZE_USRPROF_TOT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_USRPROF_TOT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SIZE_USRPROF_TOT.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_PROFILETOTAL
        '
        Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL.IsDerivedStyle = True
        Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL.Location = New System.Drawing.Point(3, 408)
        Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL.Name = "MetroSetLabel_SAVEDGAMES_PROFILETOTAL"
        Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL.Size = New System.Drawing.Size(176, 18)
        Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL.TabIndex = 2046
        Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL.Text = "Current User Profile Total: "
        Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_TOTALS
        '
        Me.MetroSetLabel_SIZE_TOTALS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SIZE_TOTALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_TOTALS.IsDerivedStyle = True
        Me.MetroSetLabel_SIZE_TOTALS.Location = New System.Drawing.Point(174, 448)
        Me.MetroSetLabel_SIZE_TOTALS.Name = "MetroSetLabel_SIZE_TOTALS"
        Me.MetroSetLabel_SIZE_TOTALS.Size = New System.Drawing.Size(77, 18)
        Me.MetroSetLabel_SIZE_TOTALS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SIZE_TOTALS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SIZE_TOTALS.TabIndex = 2087
        Me.MetroSetLabel_SIZE_TOTALS.Text = "0.00 GB"
        Me.MetroSetLabel_SIZE_TOTALS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_SIZE_TOTALS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SIZE_TOTALS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SG_BACKUP_FOLDER
        '
        Me.MetroSetLabel_SG_BACKUP_FOLDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SG_BACKUP_FOLDER.IsDerivedStyle = True
        Me.MetroSetLabel_SG_BACKUP_FOLDER.Location = New System.Drawing.Point(6, 71)
        Me.MetroSetLabel_SG_BACKUP_FOLDER.Name = "MetroSetLabel_SG_BACKUP_FOLDER"
        Me.MetroSetLabel_SG_BACKUP_FOLDER.Size = New System.Drawing.Size(511, 18)
        Me.MetroSetLabel_SG_BACKUP_FOLDER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SG_BACKUP_FOLDER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SG_BACKUP_FOLDER.TabIndex = 2097
        Me.MetroSetLabel_SG_BACKUP_FOLDER.Text = "Backup Folder Path:"
        Me.MetroSetLabel_SG_BACKUP_FOLDER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SG_BACKUP_FOLDER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SG_BACKUP_FOLDER.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_MAIN_MODULES
        '
        Me.TAB_CONTROL_MAIN_MODULES.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.Button_UNINSTALL_UNLISTED_MODULES)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.Button_INSTALL_UNLISTED_MODULES)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.Button_UNINSTALL_MODULES)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.Button_INSTALL_MODULES)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.Button_SCAN_MODULES)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.Button_FILTER)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.MetroSetTabControl_MODULES)
        Me.TAB_CONTROL_MAIN_MODULES.Font = Nothing
        Me.TAB_CONTROL_MAIN_MODULES.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_MODULES.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_MODULES.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_MODULES.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_MODULES.Name = "TAB_CONTROL_MAIN_MODULES"
        Me.TAB_CONTROL_MAIN_MODULES.Size = New System.Drawing.Size(1236, 666)
        Me.TAB_CONTROL_MAIN_MODULES.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_MODULES.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MAIN_MODULES.TabIndex = 1
        Me.TAB_CONTROL_MAIN_MODULES.Text = "Modules Manager"
        Me.TAB_CONTROL_MAIN_MODULES.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_MODULES.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_MODULES.ToolTipText = Nothing
        '
        'Button_UNINSTALL_UNLISTED_MODULES
        '
        Me.Button_UNINSTALL_UNLISTED_MODULES.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_UNLISTED_MODULES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_UNLISTED_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_UNLISTED_MODULES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_UNLISTED_MODULES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_UNINSTALL_UNLISTED_MODULES.ForeColor = System.Drawing.Color.Black
        Me.Button_UNINSTALL_UNLISTED_MODULES.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_UNLISTED_MODULES.Location = New System.Drawing.Point(993, 5)
        Me.Button_UNINSTALL_UNLISTED_MODULES.Name = "Button_UNINSTALL_UNLISTED_MODULES"
        Me.Button_UNINSTALL_UNLISTED_MODULES.Size = New System.Drawing.Size(210, 24)
        Me.Button_UNINSTALL_UNLISTED_MODULES.TabIndex = 2505
        Me.Button_UNINSTALL_UNLISTED_MODULES.Text = "Un-Install Unlisted Modules"
        Me.Button_UNINSTALL_UNLISTED_MODULES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_UNLISTED_MODULES, "Uninstall Unlisted Modules")
        Me.Button_UNINSTALL_UNLISTED_MODULES.UseCompatibleTextRendering = True
        Me.Button_UNINSTALL_UNLISTED_MODULES.UseVisualStyleBackColor = False
        '
        'Button_INSTALL_UNLISTED_MODULES
        '
        Me.Button_INSTALL_UNLISTED_MODULES.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_UNLISTED_MODULES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_UNLISTED_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_UNLISTED_MODULES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_UNLISTED_MODULES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_INSTALL_UNLISTED_MODULES.ForeColor = System.Drawing.Color.Black
        Me.Button_INSTALL_UNLISTED_MODULES.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_UNLISTED_MODULES.Location = New System.Drawing.Point(778, 5)
        Me.Button_INSTALL_UNLISTED_MODULES.Name = "Button_INSTALL_UNLISTED_MODULES"
        Me.Button_INSTALL_UNLISTED_MODULES.Size = New System.Drawing.Size(210, 24)
        Me.Button_INSTALL_UNLISTED_MODULES.TabIndex = 2504
        Me.Button_INSTALL_UNLISTED_MODULES.Text = "Install Unlisted Modules"
        Me.Button_INSTALL_UNLISTED_MODULES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_UNLISTED_MODULES, "Install Unlisted Modules")
        Me.Button_INSTALL_UNLISTED_MODULES.UseCompatibleTextRendering = True
        Me.Button_INSTALL_UNLISTED_MODULES.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_MODULES
        '
        Me.Button_UNINSTALL_MODULES.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_MODULES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_MODULES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_MODULES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_UNINSTALL_MODULES.ForeColor = System.Drawing.Color.Black
        Me.Button_UNINSTALL_MODULES.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_MODULES.Location = New System.Drawing.Point(563, 5)
        Me.Button_UNINSTALL_MODULES.Name = "Button_UNINSTALL_MODULES"
        Me.Button_UNINSTALL_MODULES.Size = New System.Drawing.Size(210, 24)
        Me.Button_UNINSTALL_MODULES.TabIndex = 2503
        Me.Button_UNINSTALL_MODULES.Text = "Un-Install Selected Modules"
        Me.Button_UNINSTALL_MODULES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_MODULES, "Uninstall Selected Modules")
        Me.Button_UNINSTALL_MODULES.UseCompatibleTextRendering = True
        Me.Button_UNINSTALL_MODULES.UseVisualStyleBackColor = False
        '
        'Button_INSTALL_MODULES
        '
        Me.Button_INSTALL_MODULES.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_MODULES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_MODULES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_MODULES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_INSTALL_MODULES.ForeColor = System.Drawing.Color.Black
        Me.Button_INSTALL_MODULES.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_MODULES.Location = New System.Drawing.Point(348, 5)
        Me.Button_INSTALL_MODULES.Name = "Button_INSTALL_MODULES"
        Me.Button_INSTALL_MODULES.Size = New System.Drawing.Size(210, 24)
        Me.Button_INSTALL_MODULES.TabIndex = 2502
        Me.Button_INSTALL_MODULES.Text = "Install Selected Modules"
        Me.Button_INSTALL_MODULES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_MODULES, "Install Selected Modules")
        Me.Button_INSTALL_MODULES.UseCompatibleTextRendering = True
        Me.Button_INSTALL_MODULES.UseVisualStyleBackColor = False
        '
        'Button_SCAN_MODULES
        '
        Me.Button_SCAN_MODULES.BackColor = System.Drawing.Color.White
        Me.Button_SCAN_MODULES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SCAN_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SCAN_MODULES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SCAN_MODULES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SCAN_MODULES.ForeColor = System.Drawing.Color.Black
        Me.Button_SCAN_MODULES.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SCAN_MODULES.Location = New System.Drawing.Point(139, 5)
        Me.Button_SCAN_MODULES.Name = "Button_SCAN_MODULES"
        Me.Button_SCAN_MODULES.Size = New System.Drawing.Size(204, 24)
        Me.Button_SCAN_MODULES.TabIndex = 2501
        Me.Button_SCAN_MODULES.Text = "Scan Modules"
        Me.Button_SCAN_MODULES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SCAN_MODULES, "Scan Selected Install for Modules")
        Me.Button_SCAN_MODULES.UseCompatibleTextRendering = True
        Me.Button_SCAN_MODULES.UseVisualStyleBackColor = False
        '
        'Button_FILTER
        '
        Me.Button_FILTER.BackColor = System.Drawing.Color.White
        Me.Button_FILTER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_FILTER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_FILTER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_FILTER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_FILTER.ForeColor = System.Drawing.Color.Black
        Me.Button_FILTER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_FILTER.Location = New System.Drawing.Point(9, 5)
        Me.Button_FILTER.Name = "Button_FILTER"
        Me.Button_FILTER.Size = New System.Drawing.Size(125, 24)
        Me.Button_FILTER.TabIndex = 2500
        Me.Button_FILTER.Text = "Filters / Options"
        Me.Button_FILTER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_FILTER, "Modules Filtering and Options")
        Me.Button_FILTER.UseCompatibleTextRendering = True
        Me.Button_FILTER.UseVisualStyleBackColor = False
        '
        'MetroSetTabControl_MODULES
        '
        Me.MetroSetTabControl_MODULES.AnimateEasingType = MetroSet_UI.Enums.EasingType.CubeOut
        Me.MetroSetTabControl_MODULES.AnimateTime = 200
        Me.MetroSetTabControl_MODULES.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetTabControl_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_HOME)
        Me.MetroSetTabControl_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_JETS)
        Me.MetroSetTabControl_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_PROPELLERS)
        Me.MetroSetTabControl_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_HELICOPTERS)
        Me.MetroSetTabControl_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_CAMPAIGNS)
        Me.MetroSetTabControl_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_THEATERS)
        Me.MetroSetTabControl_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_ASSETPACKS)
        Me.MetroSetTabControl_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_TECHNOLOGIES)
        Me.MetroSetTabControl_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_UTILITES)
        Me.MetroSetTabControl_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_UNLICENSED)
        Me.MetroSetTabControl_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_UNSUPPORTED)
        Me.MetroSetTabControl_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTabControl_MODULES.IsDerivedStyle = True
        Me.MetroSetTabControl_MODULES.ItemSize = New System.Drawing.Size(100, 38)
        Me.MetroSetTabControl_MODULES.Location = New System.Drawing.Point(-2, 37)
        Me.MetroSetTabControl_MODULES.Name = "MetroSetTabControl_MODULES"
        Me.MetroSetTabControl_MODULES.SelectedIndex = 6
        Me.MetroSetTabControl_MODULES.SelectedTextColor = System.Drawing.Color.White
        Me.MetroSetTabControl_MODULES.Size = New System.Drawing.Size(1242, 632)
        Me.MetroSetTabControl_MODULES.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MetroSetTabControl_MODULES.Speed = 100
        Me.MetroSetTabControl_MODULES.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTabControl_MODULES.StyleManager = Me.StyleManager1
        Me.MetroSetTabControl_MODULES.TabIndex = 2600
        Me.MetroSetTabControl_MODULES.TabStop = False
        Me.MetroSetTabControl_MODULES.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
        Me.MetroSetTabControl_MODULES.ThemeAuthor = "Narwin"
        Me.MetroSetTabControl_MODULES.ThemeName = "MetroLight"
        Me.MetroSetTabControl_MODULES.UnselectedTextColor = System.Drawing.Color.Gray
        Me.MetroSetTabControl_MODULES.UseAnimation = False
        '
        'TAB_CONTROL_MODULE_HOME
        '
        Me.TAB_CONTROL_MODULE_HOME.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_HOME.Controls.Add(Me.RichTextBox_MOD_ENTRY)
        Me.TAB_CONTROL_MODULE_HOME.Controls.Add(Me.MetroSetLabel_MODULES_HOME)
        Me.TAB_CONTROL_MODULE_HOME.Controls.Add(Me.MODULE_CHART_SIZE)
        Me.TAB_CONTROL_MODULE_HOME.Controls.Add(Me.MODULE_CHART_TYPE)
        Me.TAB_CONTROL_MODULE_HOME.Font = Nothing
        Me.TAB_CONTROL_MODULE_HOME.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_HOME.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_HOME.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_HOME.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_HOME.Name = "TAB_CONTROL_MODULE_HOME"
        Me.TAB_CONTROL_MODULE_HOME.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_HOME.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_HOME.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MODULE_HOME.TabIndex = 10
        Me.TAB_CONTROL_MODULE_HOME.Text = "Modules Home"
        Me.TAB_CONTROL_MODULE_HOME.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_HOME.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_HOME.ToolTipText = Nothing
        '
        'RichTextBox_MOD_ENTRY
        '
        Me.RichTextBox_MOD_ENTRY.Location = New System.Drawing.Point(1206, 561)
        Me.RichTextBox_MOD_ENTRY.Name = "RichTextBox_MOD_ENTRY"
        Me.RichTextBox_MOD_ENTRY.Size = New System.Drawing.Size(23, 23)
        Me.RichTextBox_MOD_ENTRY.TabIndex = 1463
        Me.RichTextBox_MOD_ENTRY.Text = ""
        Me.RichTextBox_MOD_ENTRY.Visible = False
        '
        'MetroSetLabel_MODULES_HOME
        '
        Me.MetroSetLabel_MODULES_HOME.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_MODULES_HOME.IsDerivedStyle = True
        Me.MetroSetLabel_MODULES_HOME.Location = New System.Drawing.Point(0, 0)
        Me.MetroSetLabel_MODULES_HOME.Name = "MetroSetLabel_MODULES_HOME"
        Me.MetroSetLabel_MODULES_HOME.Size = New System.Drawing.Size(677, 38)
        Me.MetroSetLabel_MODULES_HOME.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_MODULES_HOME.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_MODULES_HOME.TabIndex = 1225
        Me.MetroSetLabel_MODULES_HOME.Text = "Installed Modules Breakdown" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Deepscan must be" &
    " enabled to generate Size Chart)"
        Me.MetroSetLabel_MODULES_HOME.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_MODULES_HOME.ThemeName = "MetroLight"
        '
        'MODULE_CHART_SIZE
        '
        Me.MODULE_CHART_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.MODULE_CHART_SIZE.BorderlineColor = System.Drawing.Color.DimGray
        ChartArea83.Name = "ChartArea1"
        Me.MODULE_CHART_SIZE.ChartAreas.Add(ChartArea83)
        Legend83.AutoFitMinFontSize = 8
        Legend83.BackColor = System.Drawing.Color.LightGray
        Legend83.BackSecondaryColor = System.Drawing.Color.Transparent
        Legend83.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend83.IsTextAutoFit = False
        Legend83.Name = "Legend_Modules"
        Legend83.Title = "Modules By Size"
        Legend83.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULE_CHART_SIZE.Legends.Add(Legend83)
        Me.MODULE_CHART_SIZE.Location = New System.Drawing.Point(619, 35)
        Me.MODULE_CHART_SIZE.Name = "MODULE_CHART_SIZE"
        Me.MODULE_CHART_SIZE.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Me.MODULE_CHART_SIZE.Size = New System.Drawing.Size(576, 516)
        Me.MODULE_CHART_SIZE.TabIndex = 2
        Me.MODULE_CHART_SIZE.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MODULE_CHART_SIZE, "Installed Modules by Size")
        '
        'MODULE_CHART_TYPE
        '
        Me.MODULE_CHART_TYPE.BackColor = System.Drawing.Color.Transparent
        Me.MODULE_CHART_TYPE.BorderlineColor = System.Drawing.Color.DimGray
        ChartArea84.Name = "ChartArea1"
        Me.MODULE_CHART_TYPE.ChartAreas.Add(ChartArea84)
        Legend84.BackColor = System.Drawing.Color.LightGray
        Legend84.BackSecondaryColor = System.Drawing.Color.Transparent
        Legend84.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend84.IsTextAutoFit = False
        Legend84.Name = "Legend_Modules"
        Legend84.Title = "Modules By Type"
        Legend84.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULE_CHART_TYPE.Legends.Add(Legend84)
        Me.MODULE_CHART_TYPE.Location = New System.Drawing.Point(3, 35)
        Me.MODULE_CHART_TYPE.Name = "MODULE_CHART_TYPE"
        Me.MODULE_CHART_TYPE.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Me.MODULE_CHART_TYPE.Size = New System.Drawing.Size(576, 516)
        Me.MODULE_CHART_TYPE.TabIndex = 1
        Me.MODULE_CHART_TYPE.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MODULE_CHART_TYPE, "Installed Modules By Type")
        '
        'TAB_CONTROL_MODULE_JETS
        '
        Me.TAB_CONTROL_MODULE_JETS.AutoScroll = True
        Me.TAB_CONTROL_MODULE_JETS.AutoScrollMinSize = New System.Drawing.Size(0, 1460)
        Me.TAB_CONTROL_MODULE_JETS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_JETS.Controls.Add(Me.FLOW_PANEL_JETS)
        Me.TAB_CONTROL_MODULE_JETS.Font = Nothing
        Me.TAB_CONTROL_MODULE_JETS.ImageIndex = 0
        Me.TAB_CONTROL_MODULE_JETS.ImageKey = Nothing
        Me.TAB_CONTROL_MODULE_JETS.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULE_JETS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MODULE_JETS.Name = "TAB_CONTROL_MODULE_JETS"
        Me.TAB_CONTROL_MODULE_JETS.Size = New System.Drawing.Size(1234, 586)
        Me.TAB_CONTROL_MODULE_JETS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULE_JETS.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MODULE_JETS.TabIndex = 0
        Me.TAB_CONTROL_MODULE_JETS.Text = "Jet Aircraft"
        Me.TAB_CONTROL_MODULE_JETS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_JETS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_JETS.ToolTipText = Nothing
        '
        'FLOW_PANEL_JETS
        '
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_A10A)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_A10Cv1)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_A10Cv2)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_AJS37)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_AV8B)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_C101)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_F14AB)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_F15C)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_F15E)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_F16CM)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_F18C)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_F5E)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_F86F)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_FC3)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_JF17)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_L39CZA)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_MB339)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_MF1)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_M2K)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_MIG15)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_MIG19)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_MIG21)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_MIG29)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_SU25A)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_SU25T)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_SU27)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.Panel_SU33)
        Me.FLOW_PANEL_JETS.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_JETS.Name = "FLOW_PANEL_JETS"
        Me.FLOW_PANEL_JETS.Size = New System.Drawing.Size(1207, 1465)
        Me.FLOW_PANEL_JETS.TabIndex = 1556
        '
        'Panel_A10A
        '
        Me.Panel_A10A.Controls.Add(Me.Button_INSTALL_A10A)
        Me.Panel_A10A.Controls.Add(Me.Button_UNINSTALL_A10A)
        Me.Panel_A10A.Controls.Add(Me.Button_MANUAL_A10A)
        Me.Panel_A10A.Controls.Add(Me.Button_SHOP_A10A)
        Me.Panel_A10A.Controls.Add(Me.MetroSetCheckBox_A10A)
        Me.Panel_A10A.Controls.Add(Me.Button_STEAM_A10A)
        Me.Panel_A10A.Controls.Add(Me.Button_A10A)
        Me.Panel_A10A.Location = New System.Drawing.Point(3, 3)
        Me.Panel_A10A.Name = "Panel_A10A"
        Me.Panel_A10A.Size = New System.Drawing.Size(195, 286)
        Me.Panel_A10A.TabIndex = 1555
        Me.Panel_A10A.Tag = "FC3, Eagle Dynamics, Attack, PostWar, MAC"
        '
        'Button_INSTALL_A10A
        '
        Me.Button_INSTALL_A10A.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_A10A.BackgroundImage = CType(resources.GetObject("Button_INSTALL_A10A.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_A10A.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_A10A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_A10A.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_A10A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_A10A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_A10A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_A10A.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_A10A.Name = "Button_INSTALL_A10A"
        Me.Button_INSTALL_A10A.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_A10A.TabIndex = 1240
        Me.Button_INSTALL_A10A.TabStop = False
        Me.Button_INSTALL_A10A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_A10A, "Install Module")
        Me.Button_INSTALL_A10A.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_A10A
        '
        Me.Button_UNINSTALL_A10A.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_A10A.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_A10A.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_A10A.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_A10A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_A10A.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_A10A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_A10A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_A10A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_A10A.Location = New System.Drawing.Point(56, 266)
        Me.Button_UNINSTALL_A10A.Name = "Button_UNINSTALL_A10A"
        Me.Button_UNINSTALL_A10A.Size = New System.Drawing.Size(16, 16)
        Me.Button_UNINSTALL_A10A.TabIndex = 1241
        Me.Button_UNINSTALL_A10A.TabStop = False
        Me.Button_UNINSTALL_A10A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UNINSTALL_A10A, "Uninstall Module")
        Me.Button_UNINSTALL_A10A.UseVisualStyleBackColor = False
        '
        'Button_MANUAL_A10A
        '
        Me.Button_MANUAL_A10A.BackColor = System.Drawing.Color.White
        Me.Button_MANUAL_A10A.BackgroundImage = CType(resources.GetObject("Button_MANUAL_A10A.BackgroundImage"), System.Drawing.Image)
        Me.Button_MANUAL_A10A.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANUAL_A10A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANUAL_A10A.FlatAppearance.BorderSize = 0
        Me.Button_MANUAL_A10A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANUAL_A10A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MANUAL_A10A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANUAL_A10A.Location = New System.Drawing.Point(79, 266)
        Me.Button_MANUAL_A10A.Name = "Button_MANUAL_A10A"
        Me.Button_MANUAL_A10A.Size = New System.Drawing.Size(16, 16)
        Me.Button_MANUAL_A10A.TabIndex = 1242
        Me.Button_MANUAL_A10A.TabStop = False
        Me.Button_MANUAL_A10A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANUAL_A10A, "Module Manuals")
        Me.Button_MANUAL_A10A.UseVisualStyleBackColor = False
        '
        'Button_SHOP_A10A
        '
        Me.Button_SHOP_A10A.BackColor = System.Drawing.Color.White
        Me.Button_SHOP_A10A.BackgroundImage = CType(resources.GetObject("Button_SHOP_A10A.BackgroundImage"), System.Drawing.Image)
        Me.Button_SHOP_A10A.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SHOP_A10A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SHOP_A10A.FlatAppearance.BorderSize = 0
        Me.Button_SHOP_A10A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SHOP_A10A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SHOP_A10A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SHOP_A10A.Location = New System.Drawing.Point(102, 266)
        Me.Button_SHOP_A10A.Name = "Button_SHOP_A10A"
        Me.Button_SHOP_A10A.Size = New System.Drawing.Size(16, 16)
        Me.Button_SHOP_A10A.TabIndex = 1243
        Me.Button_SHOP_A10A.TabStop = False
        Me.Button_SHOP_A10A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_SHOP_A10A, "Module ED E-Shop Page")
        Me.Button_SHOP_A10A.UseVisualStyleBackColor = False
        '
        'MetroSetCheckBox_A10A
        '
        Me.MetroSetCheckBox_A10A.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_A10A.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_A10A.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_A10A.Checked = False
        Me.MetroSetCheckBox_A10A.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_A10A.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_A10A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_A10A.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_A10A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_A10A.IsDerivedStyle = True
        Me.MetroSetCheckBox_A10A.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_A10A.Name = "MetroSetCheckBox_A10A"
        Me.MetroSetCheckBox_A10A.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_A10A.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_A10A.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_A10A.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_A10A.TabIndex = 1229
        Me.MetroSetCheckBox_A10A.TabStop = False
        Me.MetroSetCheckBox_A10A.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_A10A.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_A10A, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_STEAM_A10A
        '
        Me.Button_STEAM_A10A.BackColor = System.Drawing.Color.White
        Me.Button_STEAM_A10A.BackgroundImage = CType(resources.GetObject("Button_STEAM_A10A.BackgroundImage"), System.Drawing.Image)
        Me.Button_STEAM_A10A.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_STEAM_A10A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_STEAM_A10A.FlatAppearance.BorderSize = 0
        Me.Button_STEAM_A10A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_STEAM_A10A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_STEAM_A10A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_STEAM_A10A.Location = New System.Drawing.Point(124, 266)
        Me.Button_STEAM_A10A.Name = "Button_STEAM_A10A"
        Me.Button_STEAM_A10A.Size = New System.Drawing.Size(16, 16)
        Me.Button_STEAM_A10A.TabIndex = 1390
        Me.Button_STEAM_A10A.TabStop = False
        Me.Button_STEAM_A10A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_STEAM_A10A, "Module Steam Shop Page")
        Me.Button_STEAM_A10A.UseVisualStyleBackColor = False
        '
        'Button_A10A
        '
        Me.Button_A10A.BackColor = System.Drawing.SystemColors.Control
        Me.Button_A10A.BackgroundImage = My.Resources.Resources.MODULE_A10A_FC3
        Me.Button_A10A.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_A10A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_A10A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_A10A.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Button_A10A.ForeColor = System.Drawing.Color.Black
        Me.Button_A10A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_A10A.Location = New System.Drawing.Point(4, 4)
        Me.Button_A10A.Name = "Button_A10A"
        Me.Button_A10A.Size = New System.Drawing.Size(190, 282)
        Me.Button_A10A.TabIndex = 1502
        Me.Button_A10A.TabStop = False
        Me.Button_A10A.Tag = "MODULE"
        Me.Button_A10A.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_A10A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_A10A, resources.GetString("Button_A10A.ToolTip"))
        Me.Button_A10A.UseVisualStyleBackColor = False
        '
        'Panel_A10Cv1
        '
        Me.Panel_A10Cv1.Controls.Add(Me.MetroSetCheckBox_A10C)
        Me.Panel_A10Cv1.Controls.Add(Me.Button_INSTALL_A10C)
        Me.Panel_A10Cv1.Controls.Add(Me.Button_UNINSTALL_A10C)
        Me.Panel_A10Cv1.Controls.Add(Me.Button_MANUAL_A10C)
        Me.Panel_A10Cv1.Controls.Add(Me.Button_SHOP_A10C)
        Me.Panel_A10Cv1.Controls.Add(Me.Button_STEAM_A10C)
        Me.Panel_A10Cv1.Controls.Add(Me.Button_A10C)
        Me.Panel_A10Cv1.Location = New System.Drawing.Point(204, 3)
        Me.Panel_A10Cv1.Name = "Panel_A10Cv1"
        Me.Panel_A10Cv1.Size = New System.Drawing.Size(195, 286)
        Me.Panel_A10Cv1.TabIndex = 1554
        Me.Panel_A10Cv1.Tag = "DCS, Eagle Dynamics, Attack, Digital"
        '
        'MetroSetCheckBox_A10C
        '
        Me.MetroSetCheckBox_A10C.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetCheckBox_A10C.BackgroundColor = System.Drawing.Color.White
        Me.MetroSetCheckBox_A10C.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetCheckBox_A10C.Checked = False
        Me.MetroSetCheckBox_A10C.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetCheckBox_A10C.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetCheckBox_A10C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetCheckBox_A10C.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetCheckBox_A10C.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MetroSetCheckBox_A10C.IsDerivedStyle = True
        Me.MetroSetCheckBox_A10C.Location = New System.Drawing.Point(11, 266)
        Me.MetroSetCheckBox_A10C.Name = "MetroSetCheckBox_A10C"
        Me.MetroSetCheckBox_A10C.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MetroSetCheckBox_A10C.Size = New System.Drawing.Size(17, 16)
        Me.MetroSetCheckBox_A10C.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetCheckBox_A10C.StyleManager = Me.StyleManager1
        Me.MetroSetCheckBox_A10C.TabIndex = 1235
        Me.MetroSetCheckBox_A10C.TabStop = False
        Me.MetroSetCheckBox_A10C.ThemeAuthor = "Narwin"
        Me.MetroSetCheckBox_A10C.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetCheckBox_A10C, "Select Module for Multiple Modules Install / Uninstall")
        '
        'Button_INSTALL_A10C
        '
        Me.Button_INSTALL_A10C.BackColor = System.Drawing.Color.White
        Me.Button_INSTALL_A10C.BackgroundImage = CType(resources.GetObject("Button_INSTALL_A10C.BackgroundImage"), System.Drawing.Image)
        Me.Button_INSTALL_A10C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_INSTALL_A10C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_INSTALL_A10C.FlatAppearance.BorderSize = 0
        Me.Button_INSTALL_A10C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_INSTALL_A10C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_INSTALL_A10C.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_INSTALL_A10C.Location = New System.Drawing.Point(34, 266)
        Me.Button_INSTALL_A10C.Name = "Button_INSTALL_A10C"
        Me.Button_INSTALL_A10C.Size = New System.Drawing.Size(16, 16)
        Me.Button_INSTALL_A10C.TabIndex = 1244
        Me.Button_INSTALL_A10C.TabStop = False
        Me.Button_INSTALL_A10C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_INSTALL_A10C, "Install Module")
        Me.Button_INSTALL_A10C.UseVisualStyleBackColor = False
        '
        'Button_UNINSTALL_A10C
        '
        Me.Button_UNINSTALL_A10C.BackColor = System.Drawing.Color.White
        Me.Button_UNINSTALL_A10C.BackgroundImage = CType(resources.GetObject("Button_UNINSTALL_A10C.BackgroundImage"), System.Drawing.Image)
        Me.Button_UNINSTALL_A10C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UNINSTALL_A10C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UNINSTALL_A10C.FlatAppearance.BorderSize = 0
        Me.Button_UNINSTALL_A10C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UNINSTALL_A10C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UNINSTALL_A10C.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UNINSTALL_A10C.Location = New System.Drawing.Point(56, 266)
    End Sub

End Class
