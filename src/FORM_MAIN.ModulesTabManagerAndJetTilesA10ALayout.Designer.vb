Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.Location = New System.Drawing.Point(7, 30)
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.Name = "BUILD_MANAGEMENT_SCANSG_DETAILS"
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.Size = New System.Drawing.Size(140, 24)
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.TabIndex = 2098
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.Text = "SCAN / CALCULATE"
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.BUILD_MANAGEMENT_SCANSG_DETAILS, "Scan the Saved Games Folder, Process may take a Few Moments")
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.UseVisualStyleBackColor = True
        '
        'BUILD_MANAGEMENT_DIVIDER_004
        '
        Me.BUILD_MANAGEMENT_DIVIDER_004.IsDerivedStyle = True
        Me.BUILD_MANAGEMENT_DIVIDER_004.Location = New System.Drawing.Point(285, 105)
        Me.BUILD_MANAGEMENT_DIVIDER_004.Name = "BUILD_MANAGEMENT_DIVIDER_004"
        Me.BUILD_MANAGEMENT_DIVIDER_004.Orientation = MetroSet_UI.Enums.DividerStyle.Vertical
        Me.BUILD_MANAGEMENT_DIVIDER_004.Size = New System.Drawing.Size(4, 290)
        Me.BUILD_MANAGEMENT_DIVIDER_004.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_MANAGEMENT_DIVIDER_004.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.BUILD_MANAGEMENT_DIVIDER_004.TabIndex = 2094
        Me.BUILD_MANAGEMENT_DIVIDER_004.TabStop = False
        Me.BUILD_MANAGEMENT_DIVIDER_004.ThemeAuthor = "Narwin"
        Me.BUILD_MANAGEMENT_DIVIDER_004.ThemeName = "MetroLight"
        Me.BUILD_MANAGEMENT_DIVIDER_004.Thickness = 1
        '
        'BUILD_MANAGEMENT_SOURCE_FOLDER
        '
        Me.BUILD_MANAGEMENT_SOURCE_FOLDER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_SOURCE_FOLDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_SOURCE_FOLDER.Location = New System.Drawing.Point(7, 528)
        Me.BUILD_MANAGEMENT_SOURCE_FOLDER.Name = "BUILD_MANAGEMENT_SOURCE_FOLDER"
        Me.BUILD_MANAGEMENT_SOURCE_FOLDER.Size = New System.Drawing.Size(127, 18)
        Me.BUILD_MANAGEMENT_SOURCE_FOLDER.TabIndex = 2150
        Me.BUILD_MANAGEMENT_SOURCE_FOLDER.Text = "Source Folder:"
        Me.BUILD_MANAGEMENT_SOURCE_FOLDER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_USER_CFG_SIZE
        '
        Me.BUILD_MANAGEMENT_USER_CFG_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_CFG_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_CFG_SIZE.Location = New System.Drawing.Point(200, 100)
        Me.BUILD_MANAGEMENT_USER_CFG_SIZE.Name = "BUILD_MANAGEMENT_USER_CFG_SIZE"
        Me.BUILD_MANAGEMENT_USER_CFG_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_CFG_SIZE.TabIndex = 2153
        Me.BUILD_MANAGEMENT_USER_CFG_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_CFG_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TAB_CONTROL_MAIN_MODULES
        '
        Me.TAB_CONTROL_MAIN_MODULES.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.MODULES_MANAGER_UNINSTALL_MODULES)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.MODULES_MANAGER_INSTALL_MODULES)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.MODULES_MANAGER_SCAN_MODULES)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.MODULES_MANAGER_FILTER)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.TAB_CONTROL_MODULES)
        Me.TAB_CONTROL_MAIN_MODULES.Controls.Add(Me.MODULE_INFO_PANEL_BORDER)
        Me.TAB_CONTROL_MAIN_MODULES.Font = Nothing
        Me.TAB_CONTROL_MAIN_MODULES.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_MODULES.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_MODULES.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_MODULES.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_MODULES.Name = "TAB_CONTROL_MAIN_MODULES"
        Me.TAB_CONTROL_MAIN_MODULES.Size = New System.Drawing.Size(1234, 666)
        Me.TAB_CONTROL_MAIN_MODULES.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_MODULES.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MAIN_MODULES.TabIndex = 1
        Me.TAB_CONTROL_MAIN_MODULES.Text = "Modules Manager"
        Me.TAB_CONTROL_MAIN_MODULES.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_MODULES.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_MODULES.ToolTipText = Nothing
        '
        'MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES
        '
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.BackColor = System.Drawing.Color.White
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.ForeColor = System.Drawing.Color.Black
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.Location = New System.Drawing.Point(993, 5)
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.Name = "MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES"
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.Size = New System.Drawing.Size(210, 24)
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.TabIndex = 2505
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.Text = "UNINSTALL UNLISTED MODULES"
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES, "Uninstall Unlisted Modules")
        Me.MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.UseVisualStyleBackColor = False
        '
        'MODULES_MANAGER_INSTALL_UNLISTED_MODULES
        '
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.BackColor = System.Drawing.Color.White
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.ForeColor = System.Drawing.Color.Black
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.Location = New System.Drawing.Point(778, 5)
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.Name = "MODULES_MANAGER_INSTALL_UNLISTED_MODULES"
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.Size = New System.Drawing.Size(210, 24)
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.TabIndex = 2504
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.Text = "INSTALL UNLISTED MODULES"
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES, "Install Unlisted Modules")
        Me.MODULES_MANAGER_INSTALL_UNLISTED_MODULES.UseVisualStyleBackColor = False
        '
        'MODULES_MANAGER_UNINSTALL_MODULES
        '
        Me.MODULES_MANAGER_UNINSTALL_MODULES.BackColor = System.Drawing.Color.White
        Me.MODULES_MANAGER_UNINSTALL_MODULES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_MANAGER_UNINSTALL_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_MANAGER_UNINSTALL_MODULES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_MANAGER_UNINSTALL_MODULES.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MODULES_MANAGER_UNINSTALL_MODULES.ForeColor = System.Drawing.Color.Black
        Me.MODULES_MANAGER_UNINSTALL_MODULES.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_MANAGER_UNINSTALL_MODULES.Location = New System.Drawing.Point(563, 5)
        Me.MODULES_MANAGER_UNINSTALL_MODULES.Name = "MODULES_MANAGER_UNINSTALL_MODULES"
        Me.MODULES_MANAGER_UNINSTALL_MODULES.Size = New System.Drawing.Size(210, 24)
        Me.MODULES_MANAGER_UNINSTALL_MODULES.TabIndex = 2503
        Me.MODULES_MANAGER_UNINSTALL_MODULES.Text = "UNINSTALL SELECTED MODULES"
        Me.MODULES_MANAGER_UNINSTALL_MODULES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_MANAGER_UNINSTALL_MODULES, "Uninstall Selected Modules")
        Me.MODULES_MANAGER_UNINSTALL_MODULES.UseVisualStyleBackColor = False
        '
        'MODULES_MANAGER_INSTALL_MODULES
        '
        Me.MODULES_MANAGER_INSTALL_MODULES.BackColor = System.Drawing.Color.White
        Me.MODULES_MANAGER_INSTALL_MODULES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_MANAGER_INSTALL_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_MANAGER_INSTALL_MODULES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_MANAGER_INSTALL_MODULES.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MODULES_MANAGER_INSTALL_MODULES.ForeColor = System.Drawing.Color.Black
        Me.MODULES_MANAGER_INSTALL_MODULES.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_MANAGER_INSTALL_MODULES.Location = New System.Drawing.Point(348, 5)
        Me.MODULES_MANAGER_INSTALL_MODULES.Name = "MODULES_MANAGER_INSTALL_MODULES"
        Me.MODULES_MANAGER_INSTALL_MODULES.Size = New System.Drawing.Size(210, 24)
        Me.MODULES_MANAGER_INSTALL_MODULES.TabIndex = 2502
        Me.MODULES_MANAGER_INSTALL_MODULES.Text = "INSTALL SELECTED MODULES"
        Me.MODULES_MANAGER_INSTALL_MODULES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_MANAGER_INSTALL_MODULES, "Install Selected Modules")
        Me.MODULES_MANAGER_INSTALL_MODULES.UseVisualStyleBackColor = False
        '
        'MODULES_MANAGER_SCAN_MODULES
        '
        Me.MODULES_MANAGER_SCAN_MODULES.BackColor = System.Drawing.Color.White
        Me.MODULES_MANAGER_SCAN_MODULES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_MANAGER_SCAN_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_MANAGER_SCAN_MODULES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_MANAGER_SCAN_MODULES.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MODULES_MANAGER_SCAN_MODULES.ForeColor = System.Drawing.Color.Black
        Me.MODULES_MANAGER_SCAN_MODULES.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_MANAGER_SCAN_MODULES.Location = New System.Drawing.Point(139, 5)
        Me.MODULES_MANAGER_SCAN_MODULES.Name = "MODULES_MANAGER_SCAN_MODULES"
        Me.MODULES_MANAGER_SCAN_MODULES.Size = New System.Drawing.Size(204, 24)
        Me.MODULES_MANAGER_SCAN_MODULES.TabIndex = 2501
        Me.MODULES_MANAGER_SCAN_MODULES.Text = "SCAN MODULES"
        Me.MODULES_MANAGER_SCAN_MODULES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_MANAGER_SCAN_MODULES, "Scan Selected Install for Modules")
        Me.MODULES_MANAGER_SCAN_MODULES.UseVisualStyleBackColor = False
        '
        'MODULES_MANAGER_FILTER
        '
        Me.MODULES_MANAGER_FILTER.BackColor = System.Drawing.Color.White
        Me.MODULES_MANAGER_FILTER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_MANAGER_FILTER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_MANAGER_FILTER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_MANAGER_FILTER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MODULES_MANAGER_FILTER.ForeColor = System.Drawing.Color.Black
        Me.MODULES_MANAGER_FILTER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_MANAGER_FILTER.Location = New System.Drawing.Point(9, 5)
        Me.MODULES_MANAGER_FILTER.Name = "MODULES_MANAGER_FILTER"
        Me.MODULES_MANAGER_FILTER.Size = New System.Drawing.Size(125, 24)
        Me.MODULES_MANAGER_FILTER.TabIndex = 2500
        Me.MODULES_MANAGER_FILTER.Text = "FILTERS / OPTIONS"
        Me.MODULES_MANAGER_FILTER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_MANAGER_FILTER, "Modules Filtering and Options")
        Me.MODULES_MANAGER_FILTER.UseVisualStyleBackColor = False
        '
        'TAB_CONTROL_MODULES
        '
        Me.TAB_CONTROL_MODULES.AnimateEasingType = MetroSet_UI.Enums.EasingType.CubeOut
        Me.TAB_CONTROL_MODULES.AnimateTime = 200
        Me.TAB_CONTROL_MODULES.BackgroundColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_HOME)
        Me.TAB_CONTROL_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_JETS)
        Me.TAB_CONTROL_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_PROPELLERS)
        Me.TAB_CONTROL_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_HELICOPTERS)
        Me.TAB_CONTROL_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_THEATERS)
        Me.TAB_CONTROL_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_ASSETPACKS)
        Me.TAB_CONTROL_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_TECHNOLOGIES)
        Me.TAB_CONTROL_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_CAMPAIGNS)
        Me.TAB_CONTROL_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_UTILITES)
        Me.TAB_CONTROL_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_UNLICENSED)
        Me.TAB_CONTROL_MODULES.Controls.Add(Me.TAB_CONTROL_MODULE_UNSUPPORTED)
        Me.TAB_CONTROL_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAB_CONTROL_MODULES.IsDerivedStyle = True
        Me.TAB_CONTROL_MODULES.ItemSize = New System.Drawing.Size(100, 38)
        Me.TAB_CONTROL_MODULES.Location = New System.Drawing.Point(-2, 37)
        Me.TAB_CONTROL_MODULES.Name = "TAB_CONTROL_MODULES"
        Me.TAB_CONTROL_MODULES.SelectedIndex = 0
        Me.TAB_CONTROL_MODULES.SelectedTextColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULES.Size = New System.Drawing.Size(1242, 632)
        Me.TAB_CONTROL_MODULES.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TAB_CONTROL_MODULES.Speed = 100
        Me.TAB_CONTROL_MODULES.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MODULES.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MODULES.TabIndex = 2600
        Me.TAB_CONTROL_MODULES.TabStop = False
        Me.TAB_CONTROL_MODULES.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
        Me.TAB_CONTROL_MODULES.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULES.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULES.UnselectedTextColor = System.Drawing.Color.Gray
        Me.TAB_CONTROL_MODULES.UseAnimation = False
        '
        'TAB_CONTROL_MODULE_HOME
        '
        Me.TAB_CONTROL_MODULE_HOME.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MODULE_HOME.Controls.Add(Me.MODULES_MANAGER_DEEP_SCAN_NOTICE)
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
        Me.TAB_CONTROL_MODULE_HOME.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MODULE_HOME.TabIndex = 10
        Me.TAB_CONTROL_MODULE_HOME.Text = "Modules Home"
        Me.TAB_CONTROL_MODULE_HOME.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_HOME.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_HOME.ToolTipText = Nothing
        '
        'MODULES_MANAGER_DEEP_SCAN_NOTICE
        '
        Me.MODULES_MANAGER_DEEP_SCAN_NOTICE.AutoSize = True
        Me.MODULES_MANAGER_DEEP_SCAN_NOTICE.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_MANAGER_DEEP_SCAN_NOTICE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_MANAGER_DEEP_SCAN_NOTICE.Location = New System.Drawing.Point(767, 556)
        Me.MODULES_MANAGER_DEEP_SCAN_NOTICE.Name = "MODULES_MANAGER_DEEP_SCAN_NOTICE"
        Me.MODULES_MANAGER_DEEP_SCAN_NOTICE.Size = New System.Drawing.Size(363, 17)
        Me.MODULES_MANAGER_DEEP_SCAN_NOTICE.TabIndex = 1565
        Me.MODULES_MANAGER_DEEP_SCAN_NOTICE.Text = "( Deep Scan must be enabled to generate Size Chart / Stats )"
        '
        'MODULE_CHART_SIZE
        '
        Me.MODULE_CHART_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.MODULE_CHART_SIZE.BorderlineColor = System.Drawing.Color.DimGray
        ChartArea1.Name = "ChartArea1"
        Me.MODULE_CHART_SIZE.ChartAreas.Add(ChartArea1)
        Legend1.AutoFitMinFontSize = 8
        Legend1.BackColor = System.Drawing.Color.LightGray
        Legend1.BackSecondaryColor = System.Drawing.Color.Transparent
        Legend1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend_Modules"
        Legend1.Title = "Modules By Size"
        Legend1.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULE_CHART_SIZE.Legends.Add(Legend1)
        Me.MODULE_CHART_SIZE.Location = New System.Drawing.Point(619, 35)
        Me.MODULE_CHART_SIZE.Name = "MODULE_CHART_SIZE"
        Me.MODULE_CHART_SIZE.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Me.MODULE_CHART_SIZE.Size = New System.Drawing.Size(576, 516)
        Me.MODULE_CHART_SIZE.TabIndex = 2
        Me.MODULE_CHART_SIZE.TabStop = False
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULE_CHART_SIZE, "Installed Modules by Size")
        '
        'MODULE_CHART_TYPE
        '
        Me.MODULE_CHART_TYPE.BackColor = System.Drawing.Color.Transparent
        Me.MODULE_CHART_TYPE.BorderlineColor = System.Drawing.Color.DimGray
        ChartArea2.Name = "ChartArea1"
        Me.MODULE_CHART_TYPE.ChartAreas.Add(ChartArea2)
        Legend2.BackColor = System.Drawing.Color.LightGray
        Legend2.BackSecondaryColor = System.Drawing.Color.Transparent
        Legend2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend2.IsTextAutoFit = False
        Legend2.Name = "Legend_Modules"
        Legend2.Title = "Modules By Type"
        Legend2.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULE_CHART_TYPE.Legends.Add(Legend2)
        Me.MODULE_CHART_TYPE.Location = New System.Drawing.Point(3, 35)
        Me.MODULE_CHART_TYPE.Name = "MODULE_CHART_TYPE"
        Me.MODULE_CHART_TYPE.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Me.MODULE_CHART_TYPE.Size = New System.Drawing.Size(576, 516)
        Me.MODULE_CHART_TYPE.TabIndex = 1
        Me.MODULE_CHART_TYPE.TabStop = False
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULE_CHART_TYPE, "Installed Modules By Type")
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
        Me.TAB_CONTROL_MODULE_JETS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MODULE_JETS.TabIndex = 0
        Me.TAB_CONTROL_MODULE_JETS.Text = "Jet Aircraft"
        Me.TAB_CONTROL_MODULE_JETS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MODULE_JETS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MODULE_JETS.ToolTipText = Nothing
        '
        'FLOW_PANEL_JETS
        '
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_A10A)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_A10CV1)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_A10CV2)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_AJS37)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_AV8B)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_C101)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_F14AB)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_F15C)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_F15E)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_F16CM)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_F18C)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_F4E)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_F5E)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_F5ERM)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_FCS_F5E)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_F86F)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_FCS_F86F)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_FLAMINGCLIFFS)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_JF17)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_L39)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_MB339)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_MIRAGEF1)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_MIRAGE2000)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_MIG15)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_FCS_MIG15)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_MIG19)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_MIG21)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_MIG29)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_SU25A)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_SU25T)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_SU27)
        Me.FLOW_PANEL_JETS.Controls.Add(Me.MODULES_PANEL_JETS_SU33)
        Me.FLOW_PANEL_JETS.Location = New System.Drawing.Point(0, 0)
        Me.FLOW_PANEL_JETS.Name = "FLOW_PANEL_JETS"
        Me.FLOW_PANEL_JETS.Size = New System.Drawing.Size(1207, 1755)
        Me.FLOW_PANEL_JETS.TabIndex = 1556
        '
        'MODULES_PANEL_JETS_A10A
        '
        Me.MODULES_PANEL_JETS_A10A.Controls.Add(Me.MODULES_JETS_A10A_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_A10A.Controls.Add(Me.MODULES_JETS_A10A_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_A10A.Controls.Add(Me.MODULES_JETS_A10A_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_A10A.Controls.Add(Me.MODULES_JETS_A10A_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_A10A.Controls.Add(Me.MODULES_JETS_A10A_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_A10A.Controls.Add(Me.MODULES_JETS_A10A_CHECKBOX)
        Me.MODULES_PANEL_JETS_A10A.Controls.Add(Me.MODULES_JETS_A10A_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_A10A.Controls.Add(Me.MODULES_JETS_A10A_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_A10A.Location = New System.Drawing.Point(3, 3)
        Me.MODULES_PANEL_JETS_A10A.Name = "MODULES_PANEL_JETS_A10A"
        Me.MODULES_PANEL_JETS_A10A.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_A10A.TabIndex = 1555
        Me.MODULES_PANEL_JETS_A10A.Tag = "FC3, Eagle Dynamics, Attack, PostWar, MAC"
        '
        'MODULES_JETS_A10A_LABEL_TITLE
        '
        Me.MODULES_JETS_A10A_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10A_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10A_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10A_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_A10A_LABEL_TITLE.Name = "MODULES_JETS_A10A_LABEL_TITLE"
        Me.MODULES_JETS_A10A_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_A10A_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_JETS_A10A_LABEL_TITLE.Text = "FCS: A-10A WARTHOG"
        Me.MODULES_JETS_A10A_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_A10A_BUTTON_INSTALL
        '
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10A_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.Name = "MODULES_JETS_A10A_BUTTON_INSTALL"
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.TabIndex = 1240
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10A_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_A10A_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10A_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10A_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.Name = "MODULES_JETS_A10A_BUTTON_UNINSTALL"
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.TabIndex = 1241
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10A_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_A10A_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10A_BUTTON_MANUALS
        '
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10A_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.Location = New System.Drawing.Point(77, 264)
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.Name = "MODULES_JETS_A10A_BUTTON_MANUALS"
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.TabIndex = 1242
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.TabStop = False
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10A_BUTTON_MANUALS, "Module Manuals")
        Me.MODULES_JETS_A10A_BUTTON_MANUALS.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10A_BUTTON_SHOP
        '
        Me.MODULES_JETS_A10A_BUTTON_SHOP.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10A_BUTTON_SHOP.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10A_BUTTON_SHOP.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10A_BUTTON_SHOP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10A_BUTTON_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10A_BUTTON_SHOP.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10A_BUTTON_SHOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10A_BUTTON_SHOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10A_BUTTON_SHOP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10A_BUTTON_SHOP.Location = New System.Drawing.Point(100, 264)
        Me.MODULES_JETS_A10A_BUTTON_SHOP.Name = "MODULES_JETS_A10A_BUTTON_SHOP"
        Me.MODULES_JETS_A10A_BUTTON_SHOP.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10A_BUTTON_SHOP.TabIndex = 1243
        Me.MODULES_JETS_A10A_BUTTON_SHOP.TabStop = False
        Me.MODULES_JETS_A10A_BUTTON_SHOP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10A_BUTTON_SHOP, "Module ED E-Shop Page")
        Me.MODULES_JETS_A10A_BUTTON_SHOP.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10A_CHECKBOX
        '
        Me.MODULES_JETS_A10A_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_A10A_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10A_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_A10A_CHECKBOX.Checked = False
        Me.MODULES_JETS_A10A_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_A10A_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_A10A_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10A_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_A10A_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_A10A_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_A10A_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_A10A_CHECKBOX.Name = "MODULES_JETS_A10A_CHECKBOX"
        Me.MODULES_JETS_A10A_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_A10A_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_A10A_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_A10A_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_A10A_CHECKBOX.TabIndex = 1229
        Me.MODULES_JETS_A10A_CHECKBOX.TabStop = False
        Me.MODULES_JETS_A10A_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_A10A_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10A_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_A10A_BUTTON_STEAM
        '
        Me.MODULES_JETS_A10A_BUTTON_STEAM.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10A_BUTTON_STEAM.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10A_BUTTON_STEAM.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10A_BUTTON_STEAM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10A_BUTTON_STEAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10A_BUTTON_STEAM.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10A_BUTTON_STEAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10A_BUTTON_STEAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10A_BUTTON_STEAM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10A_BUTTON_STEAM.Location = New System.Drawing.Point(122, 264)
        Me.MODULES_JETS_A10A_BUTTON_STEAM.Name = "MODULES_JETS_A10A_BUTTON_STEAM"
        Me.MODULES_JETS_A10A_BUTTON_STEAM.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10A_BUTTON_STEAM.TabIndex = 1390
        Me.MODULES_JETS_A10A_BUTTON_STEAM.TabStop = False
        Me.MODULES_JETS_A10A_BUTTON_STEAM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10A_BUTTON_STEAM, "Module Steam Shop Page")
        Me.MODULES_JETS_A10A_BUTTON_STEAM.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10A_BUTTON_MAIN
        '
        Me.MODULES_JETS_A10A_BUTTON_MAIN.BackColor = System.Drawing.SystemColors.Control
        Me.MODULES_JETS_A10A_BUTTON_MAIN.BackgroundImage = My.Resources.Resources.MODULE_AIRCRAFT_A10A
        Me.MODULES_JETS_A10A_BUTTON_MAIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MODULES_JETS_A10A_BUTTON_MAIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10A_BUTTON_MAIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10A_BUTTON_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MODULES_JETS_A10A_BUTTON_MAIN.ForeColor = System.Drawing.Color.Black
        Me.MODULES_JETS_A10A_BUTTON_MAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10A_BUTTON_MAIN.Location = New System.Drawing.Point(2, 2)
        Me.MODULES_JETS_A10A_BUTTON_MAIN.Name = "MODULES_JETS_A10A_BUTTON_MAIN"
        Me.MODULES_JETS_A10A_BUTTON_MAIN.Size = New System.Drawing.Size(190, 282)
        Me.MODULES_JETS_A10A_BUTTON_MAIN.TabIndex = 1502
        Me.MODULES_JETS_A10A_BUTTON_MAIN.TabStop = False
        Me.MODULES_JETS_A10A_BUTTON_MAIN.Tag = "MODULE"
        Me.MODULES_JETS_A10A_BUTTON_MAIN.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MODULES_JETS_A10A_BUTTON_MAIN.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10A_BUTTON_MAIN, resources.GetString("MODULES_JETS_A10A_BUTTON_MAIN.ToolTip"))
        Me.MODULES_JETS_A10A_BUTTON_MAIN.UseVisualStyleBackColor = False
        '
        'MODULES_PANEL_JETS_A10CV1
        '
        Me.MODULES_PANEL_JETS_A10CV1.Controls.Add(Me.MODULES_JETS_A10CV1_LABEL_TITLE)
        Me.MODULES_PANEL_JETS_A10CV1.Controls.Add(Me.MODULES_JETS_A10CV1_CHECKBOX)
        Me.MODULES_PANEL_JETS_A10CV1.Controls.Add(Me.MODULES_JETS_A10CV1_BUTTON_INSTALL)
        Me.MODULES_PANEL_JETS_A10CV1.Controls.Add(Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL)
        Me.MODULES_PANEL_JETS_A10CV1.Controls.Add(Me.MODULES_JETS_A10CV1_BUTTON_MANUALS)
        Me.MODULES_PANEL_JETS_A10CV1.Controls.Add(Me.MODULES_JETS_A10CV1_BUTTON_SHOP)
        Me.MODULES_PANEL_JETS_A10CV1.Controls.Add(Me.MODULES_JETS_A10CV1_BUTTON_STEAM)
        Me.MODULES_PANEL_JETS_A10CV1.Controls.Add(Me.MODULES_JETS_A10CV1_BUTTON_MAIN)
        Me.MODULES_PANEL_JETS_A10CV1.Location = New System.Drawing.Point(204, 3)
        Me.MODULES_PANEL_JETS_A10CV1.Name = "MODULES_PANEL_JETS_A10CV1"
        Me.MODULES_PANEL_JETS_A10CV1.Size = New System.Drawing.Size(195, 286)
        Me.MODULES_PANEL_JETS_A10CV1.TabIndex = 1554
        Me.MODULES_PANEL_JETS_A10CV1.Tag = "DCS, Eagle Dynamics, Attack, Digital"
        '
        'MODULES_JETS_A10CV1_LABEL_TITLE
        '
        Me.MODULES_JETS_A10CV1_LABEL_TITLE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV1_LABEL_TITLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV1_LABEL_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10CV1_LABEL_TITLE.Location = New System.Drawing.Point(6, 244)
        Me.MODULES_JETS_A10CV1_LABEL_TITLE.Name = "MODULES_JETS_A10CV1_LABEL_TITLE"
        Me.MODULES_JETS_A10CV1_LABEL_TITLE.Size = New System.Drawing.Size(182, 17)
        Me.MODULES_JETS_A10CV1_LABEL_TITLE.TabIndex = 1700
        Me.MODULES_JETS_A10CV1_LABEL_TITLE.Text = "DCS: A-10C WARTHOG (2010)"
        Me.MODULES_JETS_A10CV1_LABEL_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MODULES_JETS_A10CV1_CHECKBOX
        '
        Me.MODULES_JETS_A10CV1_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        Me.MODULES_JETS_A10CV1_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10CV1_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MODULES_JETS_A10CV1_CHECKBOX.Checked = False
        Me.MODULES_JETS_A10CV1_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MODULES_JETS_A10CV1_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MODULES_JETS_A10CV1_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV1_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MODULES_JETS_A10CV1_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.MODULES_JETS_A10CV1_CHECKBOX.IsDerivedStyle = True
        Me.MODULES_JETS_A10CV1_CHECKBOX.Location = New System.Drawing.Point(9, 264)
        Me.MODULES_JETS_A10CV1_CHECKBOX.Name = "MODULES_JETS_A10CV1_CHECKBOX"
        Me.MODULES_JETS_A10CV1_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        Me.MODULES_JETS_A10CV1_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        Me.MODULES_JETS_A10CV1_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.MODULES_JETS_A10CV1_CHECKBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.MODULES_JETS_A10CV1_CHECKBOX.TabIndex = 1235
        Me.MODULES_JETS_A10CV1_CHECKBOX.TabStop = False
        Me.MODULES_JETS_A10CV1_CHECKBOX.ThemeAuthor = "Narwin"
        Me.MODULES_JETS_A10CV1_CHECKBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV1_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_JETS_A10CV1_BUTTON_INSTALL
        '
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10CV1_BUTTON_INSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.Location = New System.Drawing.Point(32, 264)
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.Name = "MODULES_JETS_A10CV1_BUTTON_INSTALL"
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.TabIndex = 1244
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.TabStop = False
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV1_BUTTON_INSTALL, "Install Module")
        Me.MODULES_JETS_A10CV1_BUTTON_INSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10CV1_BUTTON_UNINSTALL
        '
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10CV1_BUTTON_UNINSTALL.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.FlatAppearance.BorderSize = 0
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.Location = New System.Drawing.Point(54, 264)
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.Name = "MODULES_JETS_A10CV1_BUTTON_UNINSTALL"
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.Size = New System.Drawing.Size(16, 16)
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.TabIndex = 1245
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.TabStop = False
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL, "Uninstall Module")
        Me.MODULES_JETS_A10CV1_BUTTON_UNINSTALL.UseVisualStyleBackColor = False
        '
        'MODULES_JETS_A10CV1_BUTTON_MANUALS
        '
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.BackColor = System.Drawing.Color.White
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.BackgroundImage = CType(resources.GetObject("MODULES_JETS_A10CV1_BUTTON_MANUALS.BackgroundImage"), System.Drawing.Image)
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODULES_JETS_A10CV1_BUTTON_MANUALS.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
